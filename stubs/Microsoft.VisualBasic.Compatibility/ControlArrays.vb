' Stand-in for the VB6 compatibility library's control arrays (Microsoft.VisualBasic.Compatibility.VB6),
' written for this program's calls: the forms' designers SetIndex their controls into the arrays, and
' the forms read them by index, loop over them and handle their events through them.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>Controls of one kind kept by index. Each event of a member is raised again by the array, with the member as sender.</summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize, IEnumerable(Of T)

        Private ReadOnly items As New SortedDictionary(Of Short, T)

        ''' <summary>
        ''' Only these four events are relayed here, plus CheckStateChanged and SelectedIndexChanged
        ''' in the subclasses below. The compatibility library's arrays expose every event of their
        ''' control type.
        ''' </summary>
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event Enter As EventHandler
        Public Event KeyPress As KeyPressEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal ctrl As T, ByVal index As Short)
            Dim known As Boolean = items.ContainsValue(ctrl)
            If known Then items.Remove(GetIndex(ctrl))
            items(index) = ctrl
            If Not known Then HookEvents(ctrl)
        End Sub

        Protected Overridable Sub HookEvents(ByVal ctrl As T)
            AddHandler ctrl.Click, Sub(s, e) RaiseEvent Click(s, e)
            AddHandler ctrl.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(s, e)
            AddHandler ctrl.Enter, Sub(s, e) RaiseEvent Enter(s, e)
            AddHandler ctrl.KeyPress, Sub(s, e) RaiseEvent KeyPress(s, e)
        End Sub

        Public Function GetIndex(ByVal ctrl As Object) As Short
            Return items.First(Function(p) p.Value Is ctrl).Key
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return items(index)
            End Get
        End Property

        Public Function LBound() As Short
            Return items.Keys.First()
        End Function

        Public Function UBound() As Short
            Return items.Keys.Last()
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return items.Values.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        ''' <summary>
        ''' The empty BeginInit and EndInit do nothing in this stub. Each control's events are
        ''' hooked as soon as SetIndex first registers it, so a control gives one relay per event
        ''' even if it is indexed again.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class PanelArray
        Inherits BaseControlArray(Of Panel)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookEvents(ByVal ctrl As CheckBox)
            MyBase.HookEvents(ctrl)
            AddHandler ctrl.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(s, e)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookEvents(ByVal ctrl As ComboBox)
            MyBase.HookEvents(ctrl)
            AddHandler ctrl.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(s, e)
        End Sub
    End Class

End Namespace
