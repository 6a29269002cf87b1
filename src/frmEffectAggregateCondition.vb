' Designer-generated part of the form, holding its tooltip, file open and save dialogs, and a
' private SQL condition string.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmEffectAggregateCondition
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Starts as Nothing until a member of the form assigns it.
    ''' </summary>
    Dim Where_sql As String
End Class
