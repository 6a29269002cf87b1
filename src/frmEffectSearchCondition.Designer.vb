Partial Class frmEffectSearchCondition
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Public WithEvents _Combo4_0 As System.Windows.Forms.ComboBox
	Public WithEvents _Command1_3 As System.Windows.Forms.Button
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _Combo3_19 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_18 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_17 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_16 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_15 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_14 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_13 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_12 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_11 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_10 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_9 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_8 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_7 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_6 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_5 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_4 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_3 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_2 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_1 As System.Windows.Forms.ComboBox
	Public WithEvents _Combo3_0 As System.Windows.Forms.ComboBox
	Public WithEvents _Text4_2 As System.Windows.Forms.TextBox
	Public WithEvents _Check4_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Text3_2 As System.Windows.Forms.TextBox
	Public WithEvents _Combo2_2 As System.Windows.Forms.ComboBox
	Public WithEvents _Check3_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Text4_1 As System.Windows.Forms.TextBox
	Public WithEvents _Check4_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Text3_1 As System.Windows.Forms.TextBox
	Public WithEvents _Combo2_1 As System.Windows.Forms.ComboBox
	Public WithEvents _Check3_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Text4_0 As System.Windows.Forms.TextBox
	Public WithEvents _Check4_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Text3_0 As System.Windows.Forms.TextBox
	Public WithEvents _Combo2_0 As System.Windows.Forms.ComboBox
	Public WithEvents _Check3_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_9 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_9 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_8 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Combo1_7 As System.Windows.Forms.ComboBox
	Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_6 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_6 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Combo1_4 As System.Windows.Forms.ComboBox
	Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_0 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label4_19 As System.Windows.Forms.Label
    Public WithEvents _Label4_18 As Label
    Public WithEvents _Label4_17 As Label
    Public WithEvents _Label4_16 As Label
    Public WithEvents _Label4_15 As Label
    Public WithEvents _Label4_14 As Label
    Public WithEvents _Label4_13 As Label
    Public WithEvents _Label4_12 As Label
    Public WithEvents _Label4_11 As Label
    Public WithEvents _Label4_10 As Label
    Public WithEvents _Label4_9 As Label
    Public WithEvents _Label4_8 As Label
    Public WithEvents _Label4_7 As Label
    Public WithEvents _Label4_6 As Label
    Public WithEvents _Label4_5 As Label
    Public WithEvents _Label4_4 As Label
    Public WithEvents _Label4_3 As Label
    Public WithEvents _Label4_2 As Label
    Public WithEvents _Label4_1 As Label
    Public WithEvents _Label4_0 As Label
    Public WithEvents _Label1_5 As Label
    Public WithEvents _Label3_2 As Label
    Public WithEvents _Label3_1 As Label
    Public WithEvents _Label3_0 As Label
    Public WithEvents _Label2_9 As Label
    Public WithEvents _Label2_8 As Label
    Public WithEvents _Label2_6 As Label
    Public WithEvents _Label2_5 As Label
    Public WithEvents _Label2_2 As Label
    Public WithEvents _Label2_1 As Label
    Public WithEvents _Label2_0 As Label
    Public WithEvents _Label1_4 As Label
    Public WithEvents _Label1_3 As Label
    Public WithEvents _Label1_2 As Label
    Public WithEvents _Label1_1 As Label
    Public WithEvents _Label1_0 As Label
    Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check3 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check4 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Combo1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo3 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo4 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Shape1 As VBCommon.Control.RectangleShapeArray
#End Region
End Class
