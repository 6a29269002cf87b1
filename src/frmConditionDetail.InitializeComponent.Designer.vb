Partial Friend Class frmConditionDetail
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '続きは InitializeComponentPart2 から Part4 にあり、Part4 がレイアウトを再開します。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Command1_4 = New System.Windows.Forms.Button()
        Me._Label2_12 = New System.Windows.Forms.Label()
        Me._Label2_11 = New System.Windows.Forms.Label()
        Me._Text1_0 = New System.Windows.Forms.TextBox()
        Me._Text1_1 = New System.Windows.Forms.TextBox()
        Me._Text1_2 = New System.Windows.Forms.TextBox()
        Me._Text1_3 = New System.Windows.Forms.TextBox()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label2_6 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label2_7 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me._Label2_8 = New System.Windows.Forms.Label()
        Me._Label2_9 = New System.Windows.Forms.Label()
        Me._Label2_10 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage()
        Me._Label2_13 = New System.Windows.Forms.Label()
        Me._Label2_50 = New System.Windows.Forms.Label()
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage()
        Me._Label3_12 = New System.Windows.Forms.Label()
        Me._Label3_11 = New System.Windows.Forms.Label()
        Me._Label3_10 = New System.Windows.Forms.Label()
        Me._Label3_9 = New System.Windows.Forms.Label()
        Me._Label3_8 = New System.Windows.Forms.Label()
        Me._Label3_7 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label2_22 = New System.Windows.Forms.Label()
        Me._Label2_32 = New System.Windows.Forms.Label()
        Me._Label2_33 = New System.Windows.Forms.Label()
        Me._Label2_41 = New System.Windows.Forms.Label()
        Me._Label2_44 = New System.Windows.Forms.Label()
        Me._Label3_13 = New System.Windows.Forms.Label()
        Me._Label3_14 = New System.Windows.Forms.Label()
        Me._Label3_15 = New System.Windows.Forms.Label()
        Me._Text2_3 = New System.Windows.Forms.TextBox()
        Me._Text2_2 = New System.Windows.Forms.TextBox()
        Me._Text2_1 = New System.Windows.Forms.TextBox()
        Me._Text2_0 = New System.Windows.Forms.TextBox()
        Me._Label2_45 = New System.Windows.Forms.Label()
        Me._Label2_14 = New System.Windows.Forms.Label()
        Me._Label2_17 = New System.Windows.Forms.Label()
        Me._Label2_16 = New System.Windows.Forms.Label()
        Me._Label2_15 = New System.Windows.Forms.Label()
        Me._Frame2_0 = New System.Windows.Forms.GroupBox()
        Me._Text2_7 = New System.Windows.Forms.TextBox()
        Me._Text2_6 = New System.Windows.Forms.TextBox()
        Me._Text2_4 = New System.Windows.Forms.TextBox()
        Me._Text2_5 = New System.Windows.Forms.TextBox()
        Me._Label2_46 = New System.Windows.Forms.Label()
        Me._Label2_21 = New System.Windows.Forms.Label()
        Me._Label2_20 = New System.Windows.Forms.Label()
        Me._Label2_19 = New System.Windows.Forms.Label()
        Me._Label2_18 = New System.Windows.Forms.Label()
        Me._Frame2_1 = New System.Windows.Forms.GroupBox()
        Me._Text2_11 = New System.Windows.Forms.TextBox()
        Me._Text2_10 = New System.Windows.Forms.TextBox()
        Me._Text2_9 = New System.Windows.Forms.TextBox()
        Me._Text2_8 = New System.Windows.Forms.TextBox()
        Me._Label2_47 = New System.Windows.Forms.Label()
        Me._Label2_31 = New System.Windows.Forms.Label()
        Me._Label2_30 = New System.Windows.Forms.Label()
        Me._Label2_29 = New System.Windows.Forms.Label()
        Me._Label2_28 = New System.Windows.Forms.Label()
        Me._Frame2_2 = New System.Windows.Forms.GroupBox()
        Me._SSTab1_TabPage7 = New System.Windows.Forms.TabPage()
        Me._Combo6_3 = New System.Windows.Forms.ComboBox()
        Me._Combo6_2 = New System.Windows.Forms.ComboBox()
        Me._Combo6_1 = New System.Windows.Forms.ComboBox()
        Me._Combo6_0 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._Text2_15 = New System.Windows.Forms.TextBox()
        Me._Text2_14 = New System.Windows.Forms.TextBox()
        Me._Text2_13 = New System.Windows.Forms.TextBox()
        Me._Text2_12 = New System.Windows.Forms.TextBox()
        Me._Label2_48 = New System.Windows.Forms.Label()
        Me._Label2_37 = New System.Windows.Forms.Label()
        Me._Label2_36 = New System.Windows.Forms.Label()
        Me._Label2_35 = New System.Windows.Forms.Label()
        Me._Label2_34 = New System.Windows.Forms.Label()
        Me._Frame2_3 = New System.Windows.Forms.GroupBox()
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage()
        Me._Label2_23 = New System.Windows.Forms.Label()
        Me._Label2_24 = New System.Windows.Forms.Label()
        Me._Check1_0 = New System.Windows.Forms.CheckBox()
        Me._Check1_1 = New System.Windows.Forms.CheckBox()
        Me._Check1_2 = New System.Windows.Forms.CheckBox()
        Me.Frame9 = New System.Windows.Forms.Panel()
        Me.vaSpread4 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Check4_0 = New System.Windows.Forms.CheckBox()
        Me._Check3_0 = New System.Windows.Forms.CheckBox()
        Me._Text7_0 = New System.Windows.Forms.TextBox()
        Me._Text6_0 = New System.Windows.Forms.TextBox()
        Me._Combo3_0 = New System.Windows.Forms.ComboBox()
        Me._Combo2_0 = New System.Windows.Forms.ComboBox()
        Me._Combo1_0 = New System.Windows.Forms.ComboBox()
        Me._Text5_0 = New System.Windows.Forms.TextBox()
        Me._Text4_0 = New System.Windows.Forms.TextBox()
        Me._Text3_0 = New System.Windows.Forms.TextBox()
        Me._Label1_6 = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._Frame3_0 = New System.Windows.Forms.Panel()
        Me._Check4_1 = New System.Windows.Forms.CheckBox()
        Me._Check3_1 = New System.Windows.Forms.CheckBox()
        Me._Text6_1 = New System.Windows.Forms.TextBox()
        Me._Text7_1 = New System.Windows.Forms.TextBox()
        Me._Text3_1 = New System.Windows.Forms.TextBox()
        Me._Text4_1 = New System.Windows.Forms.TextBox()
        Me._Text5_1 = New System.Windows.Forms.TextBox()
        Me._Combo1_1 = New System.Windows.Forms.ComboBox()
        Me._Combo2_1 = New System.Windows.Forms.ComboBox()
        Me._Combo3_1 = New System.Windows.Forms.ComboBox()
        Me._Label1_16 = New System.Windows.Forms.Label()
        Me._Label1_15 = New System.Windows.Forms.Label()
        Me._Label1_14 = New System.Windows.Forms.Label()
        Me._Label1_13 = New System.Windows.Forms.Label()
        Me._Label1_12 = New System.Windows.Forms.Label()
        Me._Label1_11 = New System.Windows.Forms.Label()
        Me._Frame3_1 = New System.Windows.Forms.Panel()
        Me._Check4_2 = New System.Windows.Forms.CheckBox()
        Me._Check3_2 = New System.Windows.Forms.CheckBox()
        Me._Text6_2 = New System.Windows.Forms.TextBox()
        Me._Text7_2 = New System.Windows.Forms.TextBox()
        Me._Text3_2 = New System.Windows.Forms.TextBox()
        Me._Text4_2 = New System.Windows.Forms.TextBox()
        Me._Text5_2 = New System.Windows.Forms.TextBox()
        Me._Combo1_2 = New System.Windows.Forms.ComboBox()
        Me._Combo2_2 = New System.Windows.Forms.ComboBox()
        Me._Combo3_2 = New System.Windows.Forms.ComboBox()
        Me._Label1_24 = New System.Windows.Forms.Label()
        Me._Label1_23 = New System.Windows.Forms.Label()
        Me._Label1_22 = New System.Windows.Forms.Label()
        Me._Label1_21 = New System.Windows.Forms.Label()
        Me._Label1_20 = New System.Windows.Forms.Label()
        Me._Label1_19 = New System.Windows.Forms.Label()
        Me._Frame3_2 = New System.Windows.Forms.Panel()
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage()
        Me._Label2_25 = New System.Windows.Forms.Label()
        Me._Label2_42 = New System.Windows.Forms.Label()
        Me._Label2_43 = New System.Windows.Forms.Label()
        Me._Check2_0 = New System.Windows.Forms.CheckBox()
        Me._Combo4_0 = New System.Windows.Forms.ComboBox()
        Me._vaSpread5_0 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Label2_26 = New System.Windows.Forms.Label()
        Me._Frame4_0 = New System.Windows.Forms.Panel()
        Me._Check2_1 = New System.Windows.Forms.CheckBox()
        Me._Check2_2 = New System.Windows.Forms.CheckBox()
        Me._Combo4_1 = New System.Windows.Forms.ComboBox()
        Me._vaSpread5_1 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me._Frame4_1 = New System.Windows.Forms.Panel()
        Me._Combo4_2 = New System.Windows.Forms.ComboBox()
        Me._vaSpread5_2 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Label2_27 = New System.Windows.Forms.Label()
        Me._Frame4_2 = New System.Windows.Forms.Panel()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me._Check2_3 = New System.Windows.Forms.CheckBox()
        Me._Combo4_3 = New System.Windows.Forms.ComboBox()
        Me._vaSpread5_3 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Label2_40 = New System.Windows.Forms.Label()
        Me._Frame4_3 = New System.Windows.Forms.Panel()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me._SSTab1_TabPage4 = New System.Windows.Forms.TabPage()
        Me._Label2_54 = New System.Windows.Forms.Label()
        Me._Label2_56 = New System.Windows.Forms.Label()
        Me._Label2_57 = New System.Windows.Forms.Label()
        Me._Label2_58 = New System.Windows.Forms.Label()
        Me._Label2_59 = New System.Windows.Forms.Label()
        Me._vaSpread5_4 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Combo4_4 = New System.Windows.Forms.ComboBox()
        Me._Label2_55 = New System.Windows.Forms.Label()
        Me._Frame4_4 = New System.Windows.Forms.Panel()
        Me._Check2_4 = New System.Windows.Forms.CheckBox()
        Me._SSTab1_TabPage5 = New System.Windows.Forms.TabPage()
        Me._Label2_53 = New System.Windows.Forms.Label()
        Me._Label2_49 = New System.Windows.Forms.Label()
        Me._Label2_39 = New System.Windows.Forms.Label()
        Me._Label2_38 = New System.Windows.Forms.Label()
        Me.vaSpread6 = New VBCommon.Control.Grid.CsDataGridView()
        Me._Combo5_1 = New System.Windows.Forms.ComboBox()
        Me._Combo5_0 = New System.Windows.Forms.ComboBox()
        Me._SSTab1_TabPage6 = New System.Windows.Forms.TabPage()
        Me.SSTab1 = New System.Windows.Forms.TabControl()
        Me._Command1_3 = New System.Windows.Forms.Button()
        Me._Command1_2 = New System.Windows.Forms.Button()
        Me._Command1_1 = New System.Windows.Forms.Button()
        Me._Command1_0 = New System.Windows.Forms.Button()
        Me.vaSpread1 = New VBCommon.Control.Grid.CsDataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.vaSpread2 = New VBCommon.Control.Grid.CsDataGridView()
        Me.vaSpread3 = New VBCommon.Control.Grid.CsDataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._Text8_1 = New System.Windows.Forms.TextBox()
        Me._Text8_0 = New System.Windows.Forms.TextBox()
        Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check3 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check4 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo3 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo4 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo5 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Frame2 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Frame3 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.Frame4 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.vaSpread5 = New VBCommon.Control.DataGridViewArray(Me.components)
        Me.Text6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        CType(Me.vaSpread2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame8.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        CType(Me.vaSpread3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me._Frame2_0.SuspendLayout()
        Me._Frame2_1.SuspendLayout()
        Me._Frame2_2.SuspendLayout()
        Me._Frame2_3.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        CType(Me.vaSpread4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Frame3_0.SuspendLayout()
        Me._Frame3_1.SuspendLayout()
        Me._Frame3_2.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me._SSTab1_TabPage4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me._Frame4_0.SuspendLayout()
        CType(Me._vaSpread5_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Frame4_1.SuspendLayout()
        CType(Me._vaSpread5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Frame4_2.SuspendLayout()
        CType(Me._vaSpread5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame6.SuspendLayout()
        Me._Frame4_3.SuspendLayout()
        CType(Me._vaSpread5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage5.SuspendLayout()
        CType(Me._vaSpread5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Frame4_4.SuspendLayout()
        Me._SSTab1_TabPage6.SuspendLayout()
        CType(Me.vaSpread6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage7.SuspendLayout()
        CType(Me.vaSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Command1_4
        '
        Me._Command1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_4, CType(4, Short))
        Me._Command1_4.Location = New System.Drawing.Point(1080, 88)
        Me._Command1_4.Name = "_Command1_4"
        Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_4.Size = New System.Drawing.Size(169, 37)
        Me._Command1_4.TabIndex = 4
        Me._Command1_4.Text = "閉じる"
        Me._Command1_4.UseVisualStyleBackColor = False
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage4)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage5)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage6)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage7)
        Me.SSTab1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 27)
        Me.SSTab1.Location = New System.Drawing.Point(8, 136)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(1249, 800)
        Me.SSTab1.TabIndex = 5
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me._Label2_12)
        Me._SSTab1_TabPage0.Controls.Add(Me._Label2_11)
        Me._SSTab1_TabPage0.Controls.Add(Me.vaSpread2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame8)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 31)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(1241, 765)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "補正・換算設定"
        '
        '_Label2_12
        '
        Me._Label2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
        Me._Label2_12.Location = New System.Drawing.Point(440, 40)
        Me._Label2_12.Name = "_Label2_12"
        Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_12.Size = New System.Drawing.Size(193, 21)
        Me._Label2_12.TabIndex = 10
        Me._Label2_12.Text = " 換算設定"
        '
        '_Label2_11
        '
        Me._Label2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
        Me._Label2_11.Location = New System.Drawing.Point(16, 40)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_11.Size = New System.Drawing.Size(193, 21)
        Me._Label2_11.TabIndex = 11
        Me._Label2_11.Text = " 制限電圧補正"
        '
        'vaSpread2
        '
        Me.vaSpread2.AllowUserToAddRows = False
        Me.vaSpread2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.vaSpread2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.vaSpread2.EnableHeadersVisualStyles = False
        Me.vaSpread2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.vaSpread2.IsOnlyInputNumber = False
        Me.vaSpread2.Location = New System.Drawing.Point(440, 68)
        Me.vaSpread2.MultiSelect = False
        Me.vaSpread2.Name = "vaSpread2"
        Me.vaSpread2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vaSpread2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vaSpread2.Size = New System.Drawing.Size(752, 176)
        Me.vaSpread2.TabIndex = 12
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me._Text1_0)
        Me.Frame8.Controls.Add(Me._Text1_1)
        Me.Frame8.Controls.Add(Me._Text1_2)
        Me.Frame8.Controls.Add(Me._Text1_3)
        Me.Frame8.Controls.Add(Me._Label2_1)
        Me.Frame8.Controls.Add(Me._Label2_4)
        Me.Frame8.Controls.Add(Me._Label2_6)
        Me.Frame8.Controls.Add(Me._Label2_2)
        Me.Frame8.Controls.Add(Me._Label2_7)
        Me.Frame8.Controls.Add(Me._Label2_3)
        Me.Frame8.Controls.Add(Me._Label2_5)
        Me.Frame8.Controls.Add(Me._Label2_8)
        Me.Frame8.Controls.Add(Me._Label2_9)
        Me.Frame8.Controls.Add(Me._Label2_10)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(16, 68)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(393, 201)
        Me.Frame8.TabIndex = 13
        Me.Frame8.TabStop = False
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Location = New System.Drawing.Point(112, 48)
        Me._Text1_0.MaxLength = 0
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_0.Size = New System.Drawing.Size(121, 27)
        Me._Text1_0.TabIndex = 0
        Me._Text1_0.Text = "+0"
        Me._Text1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Location = New System.Drawing.Point(112, 84)
        Me._Text1_1.MaxLength = 0
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_1.Size = New System.Drawing.Size(121, 27)
        Me._Text1_1.TabIndex = 1
        Me._Text1_1.Text = "+0"
        Me._Text1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Location = New System.Drawing.Point(112, 120)
        Me._Text1_2.MaxLength = 0
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_2.Size = New System.Drawing.Size(121, 27)
        Me._Text1_2.TabIndex = 2
        Me._Text1_2.Text = "+0"
        Me._Text1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text1_3
        '
        Me._Text1_3.AcceptsReturn = True
        Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
        Me._Text1_3.Location = New System.Drawing.Point(112, 156)
        Me._Text1_3.MaxLength = 0
        Me._Text1_3.Name = "_Text1_3"
        Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_3.Size = New System.Drawing.Size(121, 27)
        Me._Text1_3.TabIndex = 3
        Me._Text1_3.Text = "+0"
        Me._Text1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(32, 16)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(73, 21)
        Me._Label2_1.TabIndex = 4
        Me._Label2_1.Text = "係数"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_10
        '
        Me._Label2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
        Me._Label2_10.Location = New System.Drawing.Point(112, 16)
        Me._Label2_10.Name = "_Label2_10"
        Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_10.Size = New System.Drawing.Size(121, 21)
        Me._Label2_10.TabIndex = 5
        Me._Label2_10.Text = "補正値"
        Me._Label2_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(32, 48)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(73, 21)
        Me._Label2_2.TabIndex = 6
        Me._Label2_2.Text = " P3"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(32, 84)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(73, 21)
        Me._Label2_3.TabIndex = 7
        Me._Label2_3.Text = " P2"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(32, 120)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(73, 21)
        Me._Label2_4.TabIndex = 8
        Me._Label2_4.Text = " P1"
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(32, 156)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(73, 21)
        Me._Label2_5.TabIndex = 9
        Me._Label2_5.Text = " P0"
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        Me._Label2_6.Location = New System.Drawing.Point(240, 51)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(113, 21)
        Me._Label2_6.TabIndex = 10
        Me._Label2_6.Text = "(±整数)"
        '
        '_Label2_7
        '
        Me._Label2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
        Me._Label2_7.Location = New System.Drawing.Point(240, 87)
        Me._Label2_7.Name = "_Label2_7"
        Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_7.Size = New System.Drawing.Size(113, 21)
        Me._Label2_7.TabIndex = 11
        Me._Label2_7.Text = "(±整数)"
        '
        '_Label2_8
        '
        Me._Label2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
        Me._Label2_8.Location = New System.Drawing.Point(240, 123)
        Me._Label2_8.Name = "_Label2_8"
        Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_8.Size = New System.Drawing.Size(113, 21)
        Me._Label2_8.TabIndex = 12
        Me._Label2_8.Text = "(±整数)"
        '
        '_Label2_9
        '
        Me._Label2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
        Me._Label2_9.Location = New System.Drawing.Point(240, 159)
        Me._Label2_9.Name = "_Label2_9"
        Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_9.Size = New System.Drawing.Size(113, 21)
        Me._Label2_9.TabIndex = 13
        Me._Label2_9.Text = "(±整数)"
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me._Label2_13)
        Me._SSTab1_TabPage1.Controls.Add(Me._Label2_50)
        Me._SSTab1_TabPage1.Controls.Add(Me.vaSpread3)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 31)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(1241, 765)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "タイマー設定"
        '
        '_Label2_13
        '
        Me._Label2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
        Me._Label2_13.Location = New System.Drawing.Point(16, 40)
        Me._Label2_13.Name = "_Label2_13"
        Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_13.Size = New System.Drawing.Size(153, 21)
        Me._Label2_13.TabIndex = 20
        Me._Label2_13.Text = " タイマー"
        '
        '_Label2_50
        '
        Me._Label2_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label2_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_50.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_50, CType(50, Short))
        Me._Label2_50.Location = New System.Drawing.Point(16, 76)
        Me._Label2_50.Name = "_Label2_50"
        Me._Label2_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_50.Size = New System.Drawing.Size(372, 21)
        Me._Label2_50.TabIndex = 21
        Me._Label2_50.Text = "最終測定 AC タイマー"
        Me._Label2_50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vaSpread3
        '
        Me.vaSpread3.AllowUserToAddRows = False
        Me.vaSpread3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.vaSpread3.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.vaSpread3.EnableHeadersVisualStyles = False
        Me.vaSpread3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.vaSpread3.IsOnlyInputNumber = False
        Me.vaSpread3.Location = New System.Drawing.Point(16, 100)
        Me.vaSpread3.MultiSelect = False
        Me.vaSpread3.Name = "vaSpread3"
        Me.vaSpread3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vaSpread3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vaSpread3.Size = New System.Drawing.Size(372, 160)
        Me.vaSpread3.TabIndex = 22
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_12)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_11)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_10)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_9)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_8)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_7)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_6)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_5)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_4)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_3)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_2)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_1)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_0)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label2_22)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label2_32)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label2_33)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label2_41)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label2_44)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_13)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_14)
        Me._SSTab1_TabPage2.Controls.Add(Me._Label3_15)
        Me._SSTab1_TabPage2.Controls.Add(Me._Frame2_0)
        Me._SSTab1_TabPage2.Controls.Add(Me._Frame2_1)
        Me._SSTab1_TabPage2.Controls.Add(Me._Frame2_2)
        Me._SSTab1_TabPage2.Controls.Add(Me._Frame2_3)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 31)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(1241, 765)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "印字設定"
        '
        '_Label3_12
        '
        Me._Label3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(840, 488)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(393, 25)
        Me._Label3_12.TabIndex = 183
        Me._Label3_12.Text = "  @DF12  定義 12"
        '
        '_Label3_11
        '
        Me._Label3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(840, 464)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(393, 25)
        Me._Label3_11.TabIndex = 182
        Me._Label3_11.Text = "  @DF11  定義 11"
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(840, 440)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(393, 25)
        Me._Label3_10.TabIndex = 181
        Me._Label3_10.Text = "  @DF10  定義 10"
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(840, 416)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(393, 25)
        Me._Label3_9.TabIndex = 180
        Me._Label3_9.Text = "  @DF09  定義 9"
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(840, 392)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(393, 25)
        Me._Label3_8.TabIndex = 179
        Me._Label3_8.Text = "  @DF08  定義 8"
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(840, 368)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(393, 25)
        Me._Label3_7.TabIndex = 178
        Me._Label3_7.Text = "  @DF07  定義 7"
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(840, 344)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(393, 25)
        Me._Label3_6.TabIndex = 177
        Me._Label3_6.Text = "  @DF06  定義 6"
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(840, 320)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(393, 25)
        Me._Label3_5.TabIndex = 176
        Me._Label3_5.Text = "  @DF05  定義 5"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(840, 296)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(393, 25)
        Me._Label3_4.TabIndex = 175
        Me._Label3_4.Text = "  @DF04  定義 4"
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(840, 272)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(393, 25)
        Me._Label3_3.TabIndex = 174
        Me._Label3_3.Text = "  @DF03  定義 3"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(840, 248)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(393, 25)
        Me._Label3_2.TabIndex = 173
        Me._Label3_2.Text = "  @DF02  定義 2"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(840, 224)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(393, 25)
        Me._Label3_1.TabIndex = 172
        Me._Label3_1.Text = "  @DF01  定義 1"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(840, 200)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(393, 25)
        Me._Label3_0.TabIndex = 171
        Me._Label3_0.Text = "  @DF00  定義 0"
        '
        '_Label2_22
        '
        Me._Label2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_22, CType(22, Short))
        Me._Label2_22.Location = New System.Drawing.Point(840, 136)
        Me._Label2_22.Name = "_Label2_22"
        Me._Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_22.Size = New System.Drawing.Size(393, 21)
        Me._Label2_22.TabIndex = 93
        Me._Label2_22.Text = "＠定義便覧"
        Me._Label2_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_32
        '
        Me._Label2_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label2_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_32, CType(32, Short))
        Me._Label2_32.Location = New System.Drawing.Point(840, 156)
        Me._Label2_32.Name = "_Label2_32"

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
#End Region
End Class
