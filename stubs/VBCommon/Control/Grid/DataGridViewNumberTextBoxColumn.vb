' Stand-in for the maker's VBCommon control library (VBCommon.Control.Grid), written from this
' program's calls: the number column that CsDataGridView.CreateGridViewNumberTextBoxColumn makes.
Namespace VBCommon.Control.Grid

    Public Class DataGridViewNumberTextBoxColumn
        Inherits DataGridViewTextBoxColumn
    End Class

End Namespace
