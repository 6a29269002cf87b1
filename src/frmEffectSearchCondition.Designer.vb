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
#End Region
End Class
