' Windows Forms form whose declarations hold a component container, a tooltip, open and save file
' dialogs, and a per-instance string field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEffectSearchCondition
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで必要です。"
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
#End Region

    ''' <summary>
    ''' Dim at class level makes a private instance field, so each form gets its own copy, and it
    ''' starts as Nothing.
    ''' </summary>
    Dim Where_sql As String

End Class
