' Stand-in for the maker's VBCommon control library (VBCommon.Control.Grid), written from this
' program's calls: the decimal column that CsDataGridView.CreateGridViewDecimalTextBoxColumn makes.
Namespace VBCommon.Control.Grid

    Public Class DataGridViewDecimalTextBoxColumn
        Inherits DataGridViewTextBoxColumn
    End Class

End Namespace
