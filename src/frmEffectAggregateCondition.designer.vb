Partial Class frmEffectAggregateCondition
    Inherits System.Windows.Forms.Form

    Public WithEvents _Label2_8 As System.Windows.Forms.Label
    Public WithEvents _Label2_9 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_8 As System.Windows.Forms.Label
    Public WithEvents _Label4_7 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _Label4_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check3 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Combo1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo3 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo4 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo5 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Shape1 As VBCommon.Control.RectangleShapeArray
End Class
