' Holds a Short id with a display name and gives both property names as shared strings, for
' binding by name.
Partial Class frmConditionDetail
    Inherits System.Windows.Forms.Form

    Public Class ComboItem
        Public Property Id As Short
        ''' <summary>
        ''' With no As clause this property is an Object.
        ''' </summary>
        Public Property Name '名称

        Sub New(ByVal id As Short, ByVal name As Object)
            Me.Id = id
            Me.Name = name
        End Sub
        ''' <summary>
        ''' This string is the literal name of Id, so renaming that property leaves it stale.
        ''' </summary>
        Public Shared ReadOnly Property ValueString() As String
            Get
                Return "Id"
            End Get
        End Property

        Public Shared ReadOnly Property DisplayString() As String
            Get
                Return "Name"
            End Get
        End Property
    End Class
End Class
