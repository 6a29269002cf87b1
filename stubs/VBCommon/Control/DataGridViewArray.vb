' Stand-in for the maker's VBCommon control library (VBCommon.Control.DataGridViewArray), written
' from this program's calls: a control array of CsDataGridView grids that relays their events.
Imports System.ComponentModel
Imports VBCommon.Control.Grid

Namespace VBCommon.Control

    Public Class DataGridViewArray
        Inherits Component

        Private ReadOnly grids As New SortedDictionary(Of Integer, CsDataGridView)

        ''' <summary>Raised with the member grid as sender.</summary>
        Public Event CurrentCellDirtyStateChanged As EventHandler
        ''' <summary>Raised with the member grid as sender.</summary>
        Public Event CellValueChanged As DataGridViewCellEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Registers the grid under the index and relays its events.</summary>
        Public Sub SetArrayIndex(ByVal grid As CsDataGridView, ByVal index As Integer)
            RemoveHandler grid.CurrentCellDirtyStateChanged, AddressOf OnCurrentCellDirtyStateChanged
            RemoveHandler grid.CellValueChanged, AddressOf OnCellValueChanged
            grids(index) = grid
            AddHandler grid.CurrentCellDirtyStateChanged, AddressOf OnCurrentCellDirtyStateChanged
            AddHandler grid.CellValueChanged, AddressOf OnCellValueChanged
        End Sub

        ''' <summary>The index the grid was registered under, or -1.</summary>
        Public Function GetArrayIndex(ByVal sender As Object) As Short
            For Each pair In grids
                If pair.Value Is sender Then Return CShort(pair.Key)
            Next
            Return -1
        End Function

        Public ReadOnly Property DataGridViewArray(ByVal index As Integer) As CsDataGridView
            Get
                Return grids(index)
            End Get
        End Property

        ''' <summary>The member grids in index order.</summary>
        Public ReadOnly Property Controls As IEnumerable(Of CsDataGridView)
            Get
                Return grids.Values
            End Get
        End Property

        Private Sub OnCurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CurrentCellDirtyStateChanged(sender, e)
        End Sub

        Private Sub OnCellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            RaiseEvent CellValueChanged(sender, e)
        End Sub

    End Class

End Namespace
