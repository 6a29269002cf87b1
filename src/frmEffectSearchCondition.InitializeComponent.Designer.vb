Partial Friend Class frmEffectSearchCondition
    Inherits System.Windows.Forms.Form
#Region "Windowsフォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Shape1_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Shape1_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Shape1_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Shape1_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Check1_3 = New System.Windows.Forms.CheckBox
        Me._Text1_3 = New System.Windows.Forms.TextBox
        Me._Check2_3 = New System.Windows.Forms.CheckBox
        Me._Text2_3 = New System.Windows.Forms.TextBox
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me._Combo4_0 = New System.Windows.Forms.ComboBox
        Me._Command1_3 = New System.Windows.Forms.Button
        Me._Command1_2 = New System.Windows.Forms.Button
        Me._Command1_1 = New System.Windows.Forms.Button
        Me._Command1_0 = New System.Windows.Forms.Button
        Me._Combo3_19 = New System.Windows.Forms.ComboBox
        Me._Combo3_18 = New System.Windows.Forms.ComboBox
        Me._Combo3_17 = New System.Windows.Forms.ComboBox
        Me._Combo3_16 = New System.Windows.Forms.ComboBox
        Me._Combo3_15 = New System.Windows.Forms.ComboBox
        Me._Combo3_14 = New System.Windows.Forms.ComboBox
        Me._Combo3_13 = New System.Windows.Forms.ComboBox
        Me._Combo3_12 = New System.Windows.Forms.ComboBox
        Me._Combo3_11 = New System.Windows.Forms.ComboBox
        Me._Combo3_10 = New System.Windows.Forms.ComboBox
        Me._Combo3_9 = New System.Windows.Forms.ComboBox
        Me._Combo3_8 = New System.Windows.Forms.ComboBox
        Me._Combo3_7 = New System.Windows.Forms.ComboBox
        Me._Combo3_6 = New System.Windows.Forms.ComboBox
        Me._Combo3_5 = New System.Windows.Forms.ComboBox
        Me._Combo3_4 = New System.Windows.Forms.ComboBox
        Me._Combo3_3 = New System.Windows.Forms.ComboBox
        Me._Combo3_2 = New System.Windows.Forms.ComboBox
        Me._Combo3_1 = New System.Windows.Forms.ComboBox
        Me._Combo3_0 = New System.Windows.Forms.ComboBox
        Me._Text4_2 = New System.Windows.Forms.TextBox
        Me._Check4_2 = New System.Windows.Forms.CheckBox
        Me._Text3_2 = New System.Windows.Forms.TextBox
        Me._Combo2_2 = New System.Windows.Forms.ComboBox
        Me._Check3_2 = New System.Windows.Forms.CheckBox
        Me._Text4_1 = New System.Windows.Forms.TextBox
        Me._Check4_1 = New System.Windows.Forms.CheckBox
        Me._Text3_1 = New System.Windows.Forms.TextBox
        Me._Combo2_1 = New System.Windows.Forms.ComboBox
        Me._Check3_1 = New System.Windows.Forms.CheckBox
        Me._Text4_0 = New System.Windows.Forms.TextBox
        Me._Check4_0 = New System.Windows.Forms.CheckBox
        Me._Text3_0 = New System.Windows.Forms.TextBox
        Me._Combo2_0 = New System.Windows.Forms.ComboBox
        Me._Check3_0 = New System.Windows.Forms.CheckBox
        Me._Text2_9 = New System.Windows.Forms.TextBox
        Me._Check2_9 = New System.Windows.Forms.CheckBox
        Me._Text1_9 = New System.Windows.Forms.TextBox
        Me._Check1_9 = New System.Windows.Forms.CheckBox
        Me._Text2_8 = New System.Windows.Forms.TextBox
        Me._Check2_8 = New System.Windows.Forms.CheckBox
        Me._Text1_8 = New System.Windows.Forms.TextBox
        Me._Check1_8 = New System.Windows.Forms.CheckBox
        Me._Combo1_7 = New System.Windows.Forms.ComboBox
        Me._Check1_7 = New System.Windows.Forms.CheckBox
        Me._Text2_6 = New System.Windows.Forms.TextBox
        Me._Check2_6 = New System.Windows.Forms.CheckBox
        Me._Text1_6 = New System.Windows.Forms.TextBox
        Me._Check1_6 = New System.Windows.Forms.CheckBox
        Me._Text2_5 = New System.Windows.Forms.TextBox
        Me._Check2_5 = New System.Windows.Forms.CheckBox
        Me._Text1_5 = New System.Windows.Forms.TextBox
        Me._Check1_5 = New System.Windows.Forms.CheckBox
        Me._Combo1_4 = New System.Windows.Forms.ComboBox
        Me._Check1_4 = New System.Windows.Forms.CheckBox
        Me._Text2_2 = New System.Windows.Forms.TextBox
        Me._Check2_2 = New System.Windows.Forms.CheckBox
        Me._Text1_2 = New System.Windows.Forms.TextBox
        Me._Check1_2 = New System.Windows.Forms.CheckBox
        Me._Text2_1 = New System.Windows.Forms.TextBox
        Me._Check2_1 = New System.Windows.Forms.CheckBox
        Me._Text1_1 = New System.Windows.Forms.TextBox
        Me._Check1_1 = New System.Windows.Forms.CheckBox
        Me._Text2_0 = New System.Windows.Forms.TextBox
        Me._Check2_0 = New System.Windows.Forms.CheckBox
        Me._Text1_0 = New System.Windows.Forms.TextBox
        Me._Check1_0 = New System.Windows.Forms.CheckBox
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label4_19 = New System.Windows.Forms.Label
        Me._Label4_18 = New System.Windows.Forms.Label
        Me._Label4_17 = New System.Windows.Forms.Label
        Me._Label4_16 = New System.Windows.Forms.Label
        Me._Label4_15 = New System.Windows.Forms.Label
        Me._Label4_14 = New System.Windows.Forms.Label
        Me._Label4_13 = New System.Windows.Forms.Label
        Me._Label4_12 = New System.Windows.Forms.Label
        Me._Label4_11 = New System.Windows.Forms.Label
        Me._Label4_10 = New System.Windows.Forms.Label
        Me._Label4_9 = New System.Windows.Forms.Label
        Me._Label4_8 = New System.Windows.Forms.Label
        Me._Label4_7 = New System.Windows.Forms.Label
        Me._Label4_6 = New System.Windows.Forms.Label
        Me._Label4_5 = New System.Windows.Forms.Label
        Me._Label4_4 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label2_9 = New System.Windows.Forms.Label
        Me._Label2_8 = New System.Windows.Forms.Label
        Me._Label2_6 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check3 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check4 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo3 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo4 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Shape1 = New VBCommon.Control.RectangleShapeArray()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Shape1_0, Me._Shape1_1, Me._Shape1_2, Me._Shape1_3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(931, 694)
        Me.ShapeContainer1.TabIndex = 61
        Me.ShapeContainer1.TabStop = False
        '
        '_Shape1_0
        '
        Me._Shape1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Shape1_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Shape1_0.Enabled = False
        Me._Shape1_0.FillColor = System.Drawing.Color.Black
        Me._Shape1_0.Location = New System.Drawing.Point(8, 56)
        Me._Shape1_0.Name = "_Shape1_0"
        Me._Shape1_0.Size = New System.Drawing.Size(441, 241)
        '
        '_Shape1_1
        '
        Me._Shape1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Shape1_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Shape1_1.Enabled = False
        Me._Shape1_1.FillColor = System.Drawing.Color.Black
        Me._Shape1_1.Location = New System.Drawing.Point(8, 320)
        Me._Shape1_1.Name = "_Shape1_1"
        Me._Shape1_1.Size = New System.Drawing.Size(441, 117)
        '
        '_Shape1_2
        '
        Me._Shape1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Shape1_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Shape1_2.Enabled = False
        Me._Shape1_2.FillColor = System.Drawing.Color.Black
        Me._Shape1_2.Location = New System.Drawing.Point(8, 460)
        Me._Shape1_2.Name = "_Shape1_2"
        Me._Shape1_2.Size = New System.Drawing.Size(441, 225)
        '
        '_Shape1_3
        '
        Me._Shape1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Shape1_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Shape1_3.Enabled = False
        Me._Shape1_3.FillColor = System.Drawing.Color.Black
        Me._Shape1_3.Location = New System.Drawing.Point(464, 56)
        Me._Shape1_3.Name = "_Shape1_3"
        Me._Shape1_3.Size = New System.Drawing.Size(281, 613)
        '
        '_Check1_3
        '
        Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(24, 164)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(105, 25)
        Me._Check1_3.TabIndex = 12
        Me._Check1_3.Text = "試験ロット"
        Me._Check1_3.UseVisualStyleBackColor = False
        '
        '_Text1_3
        '
        Me._Text1_3.AcceptsReturn = True
        Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_3.Enabled = False
        Me._Text1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
        Me._Text1_3.Location = New System.Drawing.Point(136, 164)
        Me._Text1_3.MaxLength = 0
        Me._Text1_3.Name = "_Text1_3"
        Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_3.Size = New System.Drawing.Size(121, 22)
        Me._Text1_3.TabIndex = 13
        Me._Text1_3.Text = "Text1"
        '
        '_Check2_3
        '
        Me._Check2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_3.Enabled = False
        Me._Check2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_3, CType(3, Short))
        Me._Check2_3.Location = New System.Drawing.Point(288, 164)
        Me._Check2_3.Name = "_Check2_3"
        Me._Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_3.Size = New System.Drawing.Size(25, 25)
        Me._Check2_3.TabIndex = 14
        Me._Check2_3.UseVisualStyleBackColor = False
        '
        '_Text2_3
        '
        Me._Text2_3.AcceptsReturn = True
        Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_3.Enabled = False
        Me._Text2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
        Me._Text2_3.Location = New System.Drawing.Point(320, 164)
        Me._Text2_3.MaxLength = 0
        Me._Text2_3.Name = "_Text2_3"
        Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_3.Size = New System.Drawing.Size(121, 22)
        Me._Text2_3.TabIndex = 15
        Me._Text2_3.Text = "Text2"
        '
        '_Combo4_0
        '
        Me._Combo4_0.BackColor = System.Drawing.SystemColors.Window
        Me._Combo4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo4_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.SetIndex(Me._Combo4_0, CType(0, Short))
        Me._Combo4_0.Location = New System.Drawing.Point(528, 68)
        Me._Combo4_0.Name = "_Combo4_0"
        Me._Combo4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo4_0.Size = New System.Drawing.Size(73, 23)
        Me._Combo4_0.TabIndex = 56
        '
        '_Command1_3
        '
        Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
        Me._Command1_3.Location = New System.Drawing.Point(760, 572)
        Me._Command1_3.Name = "_Command1_3"
        Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_3.Size = New System.Drawing.Size(161, 49)
        Me._Command1_3.TabIndex = 82
        Me._Command1_3.Text = "集計実行"
        Me._Command1_3.UseVisualStyleBackColor = False
        '
        '_Command1_2
        '
        Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
        Me._Command1_2.Location = New System.Drawing.Point(760, 308)
        Me._Command1_2.Name = "_Command1_2"
        Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_2.Size = New System.Drawing.Size(161, 49)
        Me._Command1_2.TabIndex = 81
        Me._Command1_2.Text = "条件ファイル保存"
        Me._Command1_2.UseVisualStyleBackColor = False
        '
        '_Command1_1
        '
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
        Me._Command1_1.Location = New System.Drawing.Point(760, 248)
        Me._Command1_1.Name = "_Command1_1"
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.Size = New System.Drawing.Size(161, 49)
        Me._Command1_1.TabIndex = 80
        Me._Command1_1.Text = "条件ファイル読込"
        Me._Command1_1.UseVisualStyleBackColor = False
        '
        '_Command1_0
        '
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
        Me._Command1_0.Location = New System.Drawing.Point(760, 44)
        Me._Command1_0.Name = "_Command1_0"
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.Size = New System.Drawing.Size(161, 49)
        Me._Command1_0.TabIndex = 79
        Me._Command1_0.Text = "閉じる"
        Me._Command1_0.UseVisualStyleBackColor = False
        '
        '_Combo3_19
        '
        Me._Combo3_19.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_19, CType(19, Short))
        Me._Combo3_19.Location = New System.Drawing.Point(536, 636)
        Me._Combo3_19.Name = "_Combo3_19"
        Me._Combo3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_19.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_19.TabIndex = 78
        '
        '_Combo3_18
        '
        Me._Combo3_18.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_18, CType(18, Short))
        Me._Combo3_18.Location = New System.Drawing.Point(536, 608)
        Me._Combo3_18.Name = "_Combo3_18"
        Me._Combo3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_18.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_18.TabIndex = 77
        '
        '_Combo3_17
        '
        Me._Combo3_17.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_17, CType(17, Short))
        Me._Combo3_17.Location = New System.Drawing.Point(536, 580)
        Me._Combo3_17.Name = "_Combo3_17"
        Me._Combo3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_17.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_17.TabIndex = 76
        '
        '_Combo3_16
        '
        Me._Combo3_16.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_16, CType(16, Short))
        Me._Combo3_16.Location = New System.Drawing.Point(536, 552)
        Me._Combo3_16.Name = "_Combo3_16"
        Me._Combo3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_16.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_16.TabIndex = 75
        '
        '_Combo3_15
        '
        Me._Combo3_15.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_15, CType(15, Short))
        Me._Combo3_15.Location = New System.Drawing.Point(536, 524)
        Me._Combo3_15.Name = "_Combo3_15"
        Me._Combo3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_15.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_15.TabIndex = 74
        '
        '_Combo3_14
        '
        Me._Combo3_14.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_14, CType(14, Short))
        Me._Combo3_14.Location = New System.Drawing.Point(536, 496)
        Me._Combo3_14.Name = "_Combo3_14"
        Me._Combo3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_14.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_14.TabIndex = 73
        '
        '_Combo3_13
        '
        Me._Combo3_13.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_13, CType(13, Short))
        Me._Combo3_13.Location = New System.Drawing.Point(536, 468)
        Me._Combo3_13.Name = "_Combo3_13"
        Me._Combo3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_13.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_13.TabIndex = 72
        '
        '_Combo3_12
        '
        Me._Combo3_12.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_12, CType(12, Short))
        Me._Combo3_12.Location = New System.Drawing.Point(536, 440)
        Me._Combo3_12.Name = "_Combo3_12"
        Me._Combo3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_12.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_12.TabIndex = 71
        '
        '_Combo3_11
        '
        Me._Combo3_11.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_11, CType(11, Short))
        Me._Combo3_11.Location = New System.Drawing.Point(536, 412)
        Me._Combo3_11.Name = "_Combo3_11"
        Me._Combo3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_11.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_11.TabIndex = 70
        '
        '_Combo3_10
        '
        Me._Combo3_10.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_10, CType(10, Short))
        Me._Combo3_10.Location = New System.Drawing.Point(536, 384)
        Me._Combo3_10.Name = "_Combo3_10"
        Me._Combo3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_10.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_10.TabIndex = 69
        '
        '_Combo3_9
        '
        Me._Combo3_9.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_9, CType(9, Short))
        Me._Combo3_9.Location = New System.Drawing.Point(536, 356)
        Me._Combo3_9.Name = "_Combo3_9"
        Me._Combo3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_9.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_9.TabIndex = 68
        '
        '_Combo3_8
        '
        Me._Combo3_8.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_8, CType(8, Short))
        Me._Combo3_8.Location = New System.Drawing.Point(536, 328)
        Me._Combo3_8.Name = "_Combo3_8"
        Me._Combo3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_8.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_8.TabIndex = 67
        '
        '_Combo3_7
        '
        Me._Combo3_7.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_7, CType(7, Short))
        Me._Combo3_7.Location = New System.Drawing.Point(536, 300)
        Me._Combo3_7.Name = "_Combo3_7"
        Me._Combo3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_7.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_7.TabIndex = 66
        '
        '_Combo3_6
        '
        Me._Combo3_6.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_6, CType(6, Short))
        Me._Combo3_6.Location = New System.Drawing.Point(536, 272)
        Me._Combo3_6.Name = "_Combo3_6"
        Me._Combo3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_6.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_6.TabIndex = 65
        '
        '_Combo3_5
        '
        Me._Combo3_5.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_5, CType(5, Short))
        Me._Combo3_5.Location = New System.Drawing.Point(536, 244)
        Me._Combo3_5.Name = "_Combo3_5"
        Me._Combo3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_5.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_5.TabIndex = 64
        '
        '_Combo3_4
        '
        Me._Combo3_4.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_4, CType(4, Short))
        Me._Combo3_4.Location = New System.Drawing.Point(536, 216)
        Me._Combo3_4.Name = "_Combo3_4"
        Me._Combo3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_4.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_4.TabIndex = 63
        '
        '_Combo3_3
        '
        Me._Combo3_3.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_3, CType(3, Short))
        Me._Combo3_3.Location = New System.Drawing.Point(536, 188)
        Me._Combo3_3.Name = "_Combo3_3"
        Me._Combo3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_3.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_3.TabIndex = 62
        '
        '_Combo3_2
        '
        Me._Combo3_2.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_2, CType(2, Short))
        Me._Combo3_2.Location = New System.Drawing.Point(536, 160)
        Me._Combo3_2.Name = "_Combo3_2"
        Me._Combo3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_2.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_2.TabIndex = 59
        '
        '_Combo3_1
        '
        Me._Combo3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_1, CType(1, Short))
        Me._Combo3_1.Location = New System.Drawing.Point(536, 132)
        Me._Combo3_1.Name = "_Combo3_1"
        Me._Combo3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_1.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_1.TabIndex = 58
        '
        '_Combo3_0
        '
        Me._Combo3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Combo3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.SetIndex(Me._Combo3_0, CType(0, Short))
        Me._Combo3_0.Location = New System.Drawing.Point(536, 104)
        Me._Combo3_0.Name = "_Combo3_0"
        Me._Combo3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo3_0.Size = New System.Drawing.Size(193, 23)
        Me._Combo3_0.TabIndex = 57
        '
        '_Text4_2
        '
        Me._Text4_2.AcceptsReturn = True
        Me._Text4_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_2.Enabled = False
        Me._Text4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text4_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text4.SetIndex(Me._Text4_2, CType(2, Short))
        Me._Text4_2.Location = New System.Drawing.Point(320, 628)
        Me._Text4_2.MaxLength = 0
        Me._Text4_2.Name = "_Text4_2"
        Me._Text4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_2.Size = New System.Drawing.Size(121, 22)
        Me._Text4_2.TabIndex = 55
        Me._Text4_2.Text = "Text4"
        '
        '_Check4_2
        '
        Me._Check4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check4_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check4_2.Enabled = False
        Me._Check4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.SetIndex(Me._Check4_2, CType(2, Short))
        Me._Check4_2.Location = New System.Drawing.Point(288, 624)
        Me._Check4_2.Name = "_Check4_2"
        Me._Check4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check4_2.Size = New System.Drawing.Size(25, 33)
        Me._Check4_2.TabIndex = 54
        Me._Check4_2.UseVisualStyleBackColor = False
        '
        '_Text3_2
        '
        Me._Text3_2.AcceptsReturn = True
        Me._Text3_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_2.Enabled = False
        Me._Text3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text3_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text3.SetIndex(Me._Text3_2, CType(2, Short))
        Me._Text3_2.Location = New System.Drawing.Point(136, 628)
        Me._Text3_2.MaxLength = 0
        Me._Text3_2.Name = "_Text3_2"
        Me._Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_2.Size = New System.Drawing.Size(121, 22)
        Me._Text3_2.TabIndex = 53
        Me._Text3_2.Text = "Text3"
        '
        '_Combo2_2
        '
        Me._Combo2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo2_2.Enabled = False
        Me._Combo2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_2, CType(2, Short))
        Me._Combo2_2.Location = New System.Drawing.Point(136, 600)
        Me._Combo2_2.Name = "_Combo2_2"
        Me._Combo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_2.Size = New System.Drawing.Size(217, 23)
        Me._Combo2_2.TabIndex = 52
        '
        '_Check3_2
        '
        Me._Check3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_2, CType(2, Short))
        Me._Check3_2.Location = New System.Drawing.Point(24, 600)
        Me._Check3_2.Name = "_Check3_2"
        Me._Check3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_2.Size = New System.Drawing.Size(105, 25)
        Me._Check3_2.TabIndex = 51
        Me._Check3_2.Text = "項目３"
        Me._Check3_2.UseVisualStyleBackColor = False
        '
        '_Text4_1
        '
        Me._Text4_1.AcceptsReturn = True
        Me._Text4_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_1.Enabled = False
        Me._Text4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text4_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text4.SetIndex(Me._Text4_1, CType(1, Short))
        Me._Text4_1.Location = New System.Drawing.Point(320, 564)
        Me._Text4_1.MaxLength = 0
        Me._Text4_1.Name = "_Text4_1"
        Me._Text4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_1.Size = New System.Drawing.Size(121, 22)
        Me._Text4_1.TabIndex = 50
        Me._Text4_1.Text = "Text4"
        '
        '_Check4_1
        '
        Me._Check4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check4_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check4_1.Enabled = False
        Me._Check4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.SetIndex(Me._Check4_1, CType(1, Short))
        Me._Check4_1.Location = New System.Drawing.Point(288, 560)
        Me._Check4_1.Name = "_Check4_1"
        Me._Check4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check4_1.Size = New System.Drawing.Size(25, 33)
        Me._Check4_1.TabIndex = 49
        Me._Check4_1.UseVisualStyleBackColor = False
        '
        '_Text3_1
        '
        Me._Text3_1.AcceptsReturn = True
        Me._Text3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_1.Enabled = False
        Me._Text3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text3_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text3.SetIndex(Me._Text3_1, CType(1, Short))
        Me._Text3_1.Location = New System.Drawing.Point(136, 564)
        Me._Text3_1.MaxLength = 0
        Me._Text3_1.Name = "_Text3_1"
        Me._Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_1.Size = New System.Drawing.Size(121, 22)
        Me._Text3_1.TabIndex = 48
        Me._Text3_1.Text = "Text3"
        '
        '_Combo2_1
        '
        Me._Combo2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo2_1.Enabled = False
        Me._Combo2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_1, CType(1, Short))
        Me._Combo2_1.Location = New System.Drawing.Point(136, 536)
        Me._Combo2_1.Name = "_Combo2_1"
        Me._Combo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_1.Size = New System.Drawing.Size(217, 23)
        Me._Combo2_1.TabIndex = 47
        '
        '_Check3_1
        '
        Me._Check3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_1, CType(1, Short))
        Me._Check3_1.Location = New System.Drawing.Point(24, 536)
        Me._Check3_1.Name = "_Check3_1"
        Me._Check3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_1.Size = New System.Drawing.Size(105, 25)
        Me._Check3_1.TabIndex = 46
        Me._Check3_1.Text = "項目２"
        Me._Check3_1.UseVisualStyleBackColor = False
        '
        '_Text4_0
        '
        Me._Text4_0.AcceptsReturn = True
        Me._Text4_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_0.Enabled = False
        Me._Text4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text4_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text4.SetIndex(Me._Text4_0, CType(0, Short))
        Me._Text4_0.Location = New System.Drawing.Point(320, 500)
        Me._Text4_0.MaxLength = 0
        Me._Text4_0.Name = "_Text4_0"
        Me._Text4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_0.Size = New System.Drawing.Size(121, 22)
        Me._Text4_0.TabIndex = 45
        Me._Text4_0.Text = "Text4"
        '
        '_Check4_0
        '
        Me._Check4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check4_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check4_0.Enabled = False
        Me._Check4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.SetIndex(Me._Check4_0, CType(0, Short))
        Me._Check4_0.Location = New System.Drawing.Point(288, 496)
        Me._Check4_0.Name = "_Check4_0"
        Me._Check4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check4_0.Size = New System.Drawing.Size(25, 33)
        Me._Check4_0.TabIndex = 43
        Me._Check4_0.UseVisualStyleBackColor = False
        '
        '_Text3_0
        '
        Me._Text3_0.AcceptsReturn = True
        Me._Text3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_0.Enabled = False
        Me._Text3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text3_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text3.SetIndex(Me._Text3_0, CType(0, Short))
        Me._Text3_0.Location = New System.Drawing.Point(136, 500)
        Me._Text3_0.MaxLength = 0
        Me._Text3_0.Name = "_Text3_0"
        Me._Text3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_0.Size = New System.Drawing.Size(121, 22)
        Me._Text3_0.TabIndex = 42
        Me._Text3_0.Text = "Text3"
        '
        '_Combo2_0
        '
        Me._Combo2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo2_0.Enabled = False
        Me._Combo2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_0, CType(0, Short))
        Me._Combo2_0.Location = New System.Drawing.Point(136, 472)
        Me._Combo2_0.Name = "_Combo2_0"
        Me._Combo2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_0.Size = New System.Drawing.Size(217, 23)
        Me._Combo2_0.TabIndex = 41
        '
        '_Check3_0
        '
        Me._Check3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_0, CType(0, Short))
        Me._Check3_0.Location = New System.Drawing.Point(24, 472)
        Me._Check3_0.Name = "_Check3_0"
        Me._Check3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_0.Size = New System.Drawing.Size(105, 25)
        Me._Check3_0.TabIndex = 40
        Me._Check3_0.Text = "項目１"
        Me._Check3_0.UseVisualStyleBackColor = False
        '
        '_Text2_9
        '
        Me._Text2_9.AcceptsReturn = True
        Me._Text2_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_9.Enabled = False
        Me._Text2_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_9, CType(9, Short))
        Me._Text2_9.Location = New System.Drawing.Point(320, 396)
        Me._Text2_9.MaxLength = 0
        Me._Text2_9.Name = "_Text2_9"
        Me._Text2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_9.Size = New System.Drawing.Size(121, 22)
        Me._Text2_9.TabIndex = 39
        Me._Text2_9.Text = "Text2"
        '
        '_Check2_9
        '
        Me._Check2_9.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_9.Enabled = False
        Me._Check2_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_9, CType(9, Short))
        Me._Check2_9.Location = New System.Drawing.Point(288, 396)
        Me._Check2_9.Name = "_Check2_9"
        Me._Check2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_9.Size = New System.Drawing.Size(25, 25)
        Me._Check2_9.TabIndex = 38
        Me._Check2_9.UseVisualStyleBackColor = False
        '
        '_Text1_9
        '
        Me._Text1_9.AcceptsReturn = True
        Me._Text1_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_9.Enabled = False
        Me._Text1_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_9, CType(9, Short))
        Me._Text1_9.Location = New System.Drawing.Point(136, 396)
        Me._Text1_9.MaxLength = 0
        Me._Text1_9.Name = "_Text1_9"
        Me._Text1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_9.Size = New System.Drawing.Size(121, 22)
        Me._Text1_9.TabIndex = 37
        Me._Text1_9.Text = "Text1"
        '
        '_Check1_9
        '
        Me._Check1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_9, CType(9, Short))
        Me._Check1_9.Location = New System.Drawing.Point(24, 396)
        Me._Check1_9.Name = "_Check1_9"
        Me._Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_9.Size = New System.Drawing.Size(105, 25)
        Me._Check1_9.TabIndex = 36
        Me._Check1_9.Text = "排出先"
        Me._Check1_9.UseVisualStyleBackColor = False
        '
        '_Text2_8
        '
        Me._Text2_8.AcceptsReturn = True
        Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_8.Enabled = False
        Me._Text2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
        Me._Text2_8.Location = New System.Drawing.Point(320, 364)
        Me._Text2_8.MaxLength = 0
        Me._Text2_8.Name = "_Text2_8"
        Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_8.Size = New System.Drawing.Size(121, 22)
        Me._Text2_8.TabIndex = 35
        Me._Text2_8.Text = "Text2"
        '
        '_Check2_8
        '
        Me._Check2_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_8.Enabled = False
        Me._Check2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_8, CType(8, Short))
        Me._Check2_8.Location = New System.Drawing.Point(288, 364)
        Me._Check2_8.Name = "_Check2_8"
        Me._Check2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_8.Size = New System.Drawing.Size(25, 25)
        Me._Check2_8.TabIndex = 34
        Me._Check2_8.UseVisualStyleBackColor = False
        '
        '_Text1_8
        '
        Me._Text1_8.AcceptsReturn = True
        Me._Text1_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_8.Enabled = False
        Me._Text1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
        Me._Text1_8.Location = New System.Drawing.Point(136, 364)
        Me._Text1_8.MaxLength = 0
        Me._Text1_8.Name = "_Text1_8"
        Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_8.Size = New System.Drawing.Size(121, 22)
        Me._Text1_8.TabIndex = 33
        Me._Text1_8.Text = "Text1"
        '
        '_Check1_8
        '
        Me._Check1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
        Me._Check1_8.Location = New System.Drawing.Point(24, 364)
        Me._Check1_8.Name = "_Check1_8"
        Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_8.Size = New System.Drawing.Size(105, 25)
        Me._Check1_8.TabIndex = 31
        Me._Check1_8.Text = "判定級数"
        Me._Check1_8.UseVisualStyleBackColor = False
        '
        '_Combo1_7
        '
        Me._Combo1_7.BackColor = System.Drawing.SystemColors.Window
        Me._Combo1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo1_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo1_7.Enabled = False
        Me._Combo1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.SetIndex(Me._Combo1_7, CType(7, Short))
        Me._Combo1_7.Location = New System.Drawing.Point(136, 332)
        Me._Combo1_7.Name = "_Combo1_7"
        Me._Combo1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo1_7.Size = New System.Drawing.Size(305, 23)
        Me._Combo1_7.TabIndex = 30
        '
        '_Check1_7
        '
        Me._Check1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
        Me._Check1_7.Location = New System.Drawing.Point(24, 332)
        Me._Check1_7.Name = "_Check1_7"
        Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_7.Size = New System.Drawing.Size(105, 25)
        Me._Check1_7.TabIndex = 29
        Me._Check1_7.Text = "判定内容"
        Me._Check1_7.UseVisualStyleBackColor = False
        '
        '_Text2_6
        '
        Me._Text2_6.AcceptsReturn = True
        Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_6.Enabled = False
        Me._Text2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
        Me._Text2_6.Location = New System.Drawing.Point(320, 260)
        Me._Text2_6.MaxLength = 0
        Me._Text2_6.Name = "_Text2_6"
        Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_6.Size = New System.Drawing.Size(121, 22)
        Me._Text2_6.TabIndex = 28
        Me._Text2_6.Text = "Text2"
        '
        '_Check2_6
        '
        Me._Check2_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_6.Enabled = False
        Me._Check2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_6, CType(6, Short))
        Me._Check2_6.Location = New System.Drawing.Point(288, 260)
        Me._Check2_6.Name = "_Check2_6"
        Me._Check2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_6.Size = New System.Drawing.Size(25, 25)
        Me._Check2_6.TabIndex = 26
        Me._Check2_6.UseVisualStyleBackColor = False
        '
        '_Text1_6
        '
        Me._Text1_6.AcceptsReturn = True
        Me._Text1_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_6.Enabled = False
        Me._Text1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_6, CType(6, Short))
        Me._Text1_6.Location = New System.Drawing.Point(136, 260)
        Me._Text1_6.MaxLength = 0
        Me._Text1_6.Name = "_Text1_6"
        Me._Text1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_6.Size = New System.Drawing.Size(121, 22)
        Me._Text1_6.TabIndex = 23
        Me._Text1_6.Text = "2004/03/20"
        '
        '_Check1_6
        '
        Me._Check1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
        Me._Check1_6.Location = New System.Drawing.Point(24, 260)
        Me._Check1_6.Name = "_Check1_6"
        Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_6.Size = New System.Drawing.Size(105, 25)
        Me._Check1_6.TabIndex = 22
        Me._Check1_6.Text = "試験日"
        Me._Check1_6.UseVisualStyleBackColor = False
        '
        '_Text2_5
        '
        Me._Text2_5.AcceptsReturn = True
        Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_5.Enabled = False
        Me._Text2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
        Me._Text2_5.Location = New System.Drawing.Point(320, 228)
        Me._Text2_5.MaxLength = 0
        Me._Text2_5.Name = "_Text2_5"
        Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_5.Size = New System.Drawing.Size(121, 22)
        Me._Text2_5.TabIndex = 21
        Me._Text2_5.Text = "Text2"
        '
        '_Check2_5
        '
        Me._Check2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_5.Enabled = False
        Me._Check2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_5, CType(5, Short))
        Me._Check2_5.Location = New System.Drawing.Point(288, 228)
        Me._Check2_5.Name = "_Check2_5"
        Me._Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_5.Size = New System.Drawing.Size(25, 25)
        Me._Check2_5.TabIndex = 20
        Me._Check2_5.UseVisualStyleBackColor = False
        '
        '_Text1_5
        '
        Me._Text1_5.AcceptsReturn = True
        Me._Text1_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_5.Enabled = False
        Me._Text1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
        Me._Text1_5.Location = New System.Drawing.Point(136, 228)
        Me._Text1_5.MaxLength = 0
        Me._Text1_5.Name = "_Text1_5"
        Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_5.Size = New System.Drawing.Size(121, 22)
        Me._Text1_5.TabIndex = 19
        Me._Text1_5.Text = "Text1"
        '
        '_Check1_5
        '
        Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
        Me._Check1_5.Location = New System.Drawing.Point(24, 228)
        Me._Check1_5.Name = "_Check1_5"
        Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_5.Size = New System.Drawing.Size(105, 25)
        Me._Check1_5.TabIndex = 18
        Me._Check1_5.Text = "素子No."
        Me._Check1_5.UseVisualStyleBackColor = False
        '
        '_Combo1_4
        '
        Me._Combo1_4.BackColor = System.Drawing.SystemColors.Window
        Me._Combo1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo1_4.Enabled = False
        Me._Combo1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.SetIndex(Me._Combo1_4, CType(4, Short))
        Me._Combo1_4.Location = New System.Drawing.Point(136, 196)
        Me._Combo1_4.Name = "_Combo1_4"
        Me._Combo1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo1_4.Size = New System.Drawing.Size(121, 23)
        Me._Combo1_4.TabIndex = 17
        '
        '_Check1_4
        '
        Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
        Me._Check1_4.Location = New System.Drawing.Point(24, 196)
        Me._Check1_4.Name = "_Check1_4"
        Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_4.Size = New System.Drawing.Size(105, 25)
        Me._Check1_4.TabIndex = 16
        Me._Check1_4.Text = "識別区分"
        Me._Check1_4.UseVisualStyleBackColor = False
        '
        '_Text2_2
        '
        Me._Text2_2.AcceptsReturn = True
        Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_2.Enabled = False
        Me._Text2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
        Me._Text2_2.Location = New System.Drawing.Point(320, 132)
        Me._Text2_2.MaxLength = 0
        Me._Text2_2.Name = "_Text2_2"
        Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_2.Size = New System.Drawing.Size(121, 22)
        Me._Text2_2.TabIndex = 11
        Me._Text2_2.Text = "Text2"
        '
        '_Check2_2
        '
        Me._Check2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_2.Enabled = False
        Me._Check2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_2, CType(2, Short))
        Me._Check2_2.Location = New System.Drawing.Point(288, 132)
        Me._Check2_2.Name = "_Check2_2"
        Me._Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_2.Size = New System.Drawing.Size(25, 25)
        Me._Check2_2.TabIndex = 10
        Me._Check2_2.UseVisualStyleBackColor = False
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_2.Enabled = False
        Me._Text1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Location = New System.Drawing.Point(136, 132)
        Me._Text1_2.MaxLength = 0
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_2.Size = New System.Drawing.Size(121, 22)
        Me._Text1_2.TabIndex = 9
        Me._Text1_2.Text = "Text1"
        '
        '_Check1_2
        '
        Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(24, 132)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(105, 25)
        Me._Check1_2.TabIndex = 8
        Me._Check1_2.Text = "製造ロット"
        Me._Check1_2.UseVisualStyleBackColor = False
        '
        '_Text2_1
        '
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.Enabled = False
        Me._Text2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
        Me._Text2_1.Location = New System.Drawing.Point(320, 100)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(121, 22)
        Me._Text2_1.TabIndex = 7
        Me._Text2_1.Text = "Text2"
        '
        '_Check2_1
        '
        Me._Check2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_1.Enabled = False
        Me._Check2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_1, CType(1, Short))
        Me._Check2_1.Location = New System.Drawing.Point(288, 100)
        Me._Check2_1.Name = "_Check2_1"
        Me._Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_1.Size = New System.Drawing.Size(25, 25)
        Me._Check2_1.TabIndex = 6
        Me._Check2_1.UseVisualStyleBackColor = False
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_1.Enabled = False
        Me._Text1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Location = New System.Drawing.Point(136, 100)
        Me._Text1_1.MaxLength = 0
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_1.Size = New System.Drawing.Size(121, 22)
        Me._Text1_1.TabIndex = 5
        Me._Text1_1.Text = "Text1"
        '
        '_Check1_1
        '
        Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(24, 100)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(105, 25)
        Me._Check1_1.TabIndex = 4
        Me._Check1_1.Text = "機種名"
        Me._Check1_1.UseVisualStyleBackColor = False
        '
        '_Text2_0
        '
        Me._Text2_0.AcceptsReturn = True
        Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_0.Enabled = False
        Me._Text2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
        Me._Text2_0.Location = New System.Drawing.Point(320, 68)
        Me._Text2_0.MaxLength = 0
        Me._Text2_0.Name = "_Text2_0"
        Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_0.Size = New System.Drawing.Size(121, 22)
        Me._Text2_0.TabIndex = 3
        Me._Text2_0.Text = "Text2"
        '
        '_Check2_0
        '
        Me._Check2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_0.Enabled = False
        Me._Check2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_0, CType(0, Short))
        Me._Check2_0.Location = New System.Drawing.Point(288, 68)
        Me._Check2_0.Name = "_Check2_0"
        Me._Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_0.Size = New System.Drawing.Size(25, 25)
        Me._Check2_0.TabIndex = 2
        Me._Check2_0.UseVisualStyleBackColor = False
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_0.Enabled = False
        Me._Text1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Location = New System.Drawing.Point(136, 68)
        Me._Text1_0.MaxLength = 0
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_0.Size = New System.Drawing.Size(121, 22)
        Me._Text1_0.TabIndex = 1
        Me._Text1_0.Text = "Text1"
        '
        '_Check1_0
        '
        Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(24, 68)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(105, 25)
        Me._Check1_0.TabIndex = 0
        Me._Check1_0.Text = "試験名称"
        Me._Check1_0.UseVisualStyleBackColor = False
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(96, 660)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(345, 17)
        Me._Label1_6.TabIndex = 113
        Me._Label1_6.Text = "設定した下限値、上限値を含んで検索します"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(264, 168)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(25, 17)
        Me._Label2_3.TabIndex = 112
        Me._Label2_3.Text = "～"
        '
        '_Label4_19
        '
        Me._Label4_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_19, CType(19, Short))
        Me._Label4_19.Location = New System.Drawing.Point(468, 640)
        Me._Label4_19.Name = "_Label4_19"
        Me._Label4_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_19.Size = New System.Drawing.Size(63, 17)
        Me._Label4_19.TabIndex = 107
        Me._Label4_19.Text = "項目 1"
        '
        '_Label4_18
        '
        Me._Label4_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_18, CType(18, Short))
        Me._Label4_18.Location = New System.Drawing.Point(468, 612)
        Me._Label4_18.Name = "_Label4_18"
        Me._Label4_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_18.Size = New System.Drawing.Size(63, 17)
        Me._Label4_18.TabIndex = 106
        Me._Label4_18.Text = "項目 1"
        '
        '_Label4_17
        '
        Me._Label4_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_17, CType(17, Short))
        Me._Label4_17.Location = New System.Drawing.Point(468, 584)
        Me._Label4_17.Name = "_Label4_17"
        Me._Label4_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_17.Size = New System.Drawing.Size(63, 17)
        Me._Label4_17.TabIndex = 105
        Me._Label4_17.Text = "項目 1"
        '
        '_Label4_16
        '
        Me._Label4_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_16, CType(16, Short))
        Me._Label4_16.Location = New System.Drawing.Point(468, 556)
        Me._Label4_16.Name = "_Label4_16"
        Me._Label4_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_16.Size = New System.Drawing.Size(63, 17)
        Me._Label4_16.TabIndex = 104
        Me._Label4_16.Text = "項目 1"
        '
        '_Label4_15
        '
        Me._Label4_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_15, CType(15, Short))
        Me._Label4_15.Location = New System.Drawing.Point(468, 528)
        Me._Label4_15.Name = "_Label4_15"
        Me._Label4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_15.Size = New System.Drawing.Size(63, 17)
        Me._Label4_15.TabIndex = 103
        Me._Label4_15.Text = "項目 1"
        '
        '_Label4_14
        '
        Me._Label4_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_14, CType(14, Short))
        Me._Label4_14.Location = New System.Drawing.Point(468, 496)
        Me._Label4_14.Name = "_Label4_14"
        Me._Label4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_14.Size = New System.Drawing.Size(63, 17)
        Me._Label4_14.TabIndex = 102
        Me._Label4_14.Text = "項目 1"
        '
        '_Label4_13
        '
        Me._Label4_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_13, CType(13, Short))
        Me._Label4_13.Location = New System.Drawing.Point(468, 468)
        Me._Label4_13.Name = "_Label4_13"
        Me._Label4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_13.Size = New System.Drawing.Size(63, 17)
        Me._Label4_13.TabIndex = 101
        Me._Label4_13.Text = "項目 1"
        '
        '_Label4_12
        '
        Me._Label4_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_12, CType(12, Short))
        Me._Label4_12.Location = New System.Drawing.Point(468, 440)
        Me._Label4_12.Name = "_Label4_12"
        Me._Label4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_12.Size = New System.Drawing.Size(63, 17)
        Me._Label4_12.TabIndex = 100
        Me._Label4_12.Text = "項目 1"
        '
        '_Label4_11
        '
        Me._Label4_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_11, CType(11, Short))
        Me._Label4_11.Location = New System.Drawing.Point(468, 416)
        Me._Label4_11.Name = "_Label4_11"
        Me._Label4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_11.Size = New System.Drawing.Size(63, 17)
        Me._Label4_11.TabIndex = 99
        Me._Label4_11.Text = "項目 1"
        '
        '_Label4_10
        '
        Me._Label4_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_10, CType(10, Short))
        Me._Label4_10.Location = New System.Drawing.Point(468, 388)
        Me._Label4_10.Name = "_Label4_10"
        Me._Label4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_10.Size = New System.Drawing.Size(63, 17)
        Me._Label4_10.TabIndex = 98
        Me._Label4_10.Text = "項目 1"
        '
        '_Label4_9
        '
        Me._Label4_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_9, CType(9, Short))
        Me._Label4_9.Location = New System.Drawing.Point(468, 360)
        Me._Label4_9.Name = "_Label4_9"
        Me._Label4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_9.Size = New System.Drawing.Size(63, 17)
        Me._Label4_9.TabIndex = 97
        Me._Label4_9.Text = "項目 1"
        '
        '_Label4_8
        '
        Me._Label4_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_8, CType(8, Short))
        Me._Label4_8.Location = New System.Drawing.Point(468, 332)
        Me._Label4_8.Name = "_Label4_8"
        Me._Label4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_8.Size = New System.Drawing.Size(63, 17)
        Me._Label4_8.TabIndex = 96
        Me._Label4_8.Text = "項目 1"
        '
        '_Label4_7
        '
        Me._Label4_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_7, CType(7, Short))
        Me._Label4_7.Location = New System.Drawing.Point(468, 304)
        Me._Label4_7.Name = "_Label4_7"
        Me._Label4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_7.Size = New System.Drawing.Size(63, 17)
        Me._Label4_7.TabIndex = 95
        Me._Label4_7.Text = "項目 1"
        '
        '_Label4_6
        '
        Me._Label4_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
        Me._Label4_6.Location = New System.Drawing.Point(468, 276)
        Me._Label4_6.Name = "_Label4_6"
        Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_6.Size = New System.Drawing.Size(63, 17)
        Me._Label4_6.TabIndex = 94
        Me._Label4_6.Text = "項目 1"
        '
        '_Label4_5
        '
        Me._Label4_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
        Me._Label4_5.Location = New System.Drawing.Point(468, 248)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(63, 17)
        Me._Label4_5.TabIndex = 93
        Me._Label4_5.Text = "項目 1"
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        Me._Label4_4.Location = New System.Drawing.Point(468, 220)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(63, 17)
        Me._Label4_4.TabIndex = 92
        Me._Label4_4.Text = "項目 1"
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(468, 192)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(63, 17)
        Me._Label4_3.TabIndex = 91
        Me._Label4_3.Text = "項目 1"
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(468, 164)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(63, 17)
        Me._Label4_2.TabIndex = 90
        Me._Label4_2.Text = "項目 1"
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(468, 136)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(63, 17)
        Me._Label4_1.TabIndex = 89
        Me._Label4_1.Text = "項目 1"
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(468, 108)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(63, 17)
        Me._Label4_0.TabIndex = 63
        Me._Label4_0.Text = "項目 1"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Green
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(472, 72)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(57, 17)
        Me._Label1_5.TabIndex = 62
        Me._Label1_5.Text = "項目数"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(264, 632)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(25, 17)
        Me._Label3_2.TabIndex = 61
        Me._Label3_2.Text = "～"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(264, 568)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(25, 17)
        Me._Label3_1.TabIndex = 55
        Me._Label3_1.Text = "～"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(264, 504)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(25, 17)
        Me._Label3_0.TabIndex = 49
        Me._Label3_0.Text = "～"
        '
        '_Label2_9
        '
        Me._Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
        Me._Label2_9.Location = New System.Drawing.Point(264, 400)
        Me._Label2_9.Name = "_Label2_9"
        Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_9.Size = New System.Drawing.Size(25, 17)
        Me._Label2_9.TabIndex = 43
        Me._Label2_9.Text = "～"
        '
        '_Label2_8
        '
        Me._Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
        Me._Label2_8.Location = New System.Drawing.Point(264, 368)
        Me._Label2_8.Name = "_Label2_8"
        Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_8.Size = New System.Drawing.Size(25, 17)
        Me._Label2_8.TabIndex = 38
        Me._Label2_8.Text = "～"
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        Me._Label2_6.Location = New System.Drawing.Point(264, 264)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(25, 17)
        Me._Label2_6.TabIndex = 27
        Me._Label2_6.Text = "～"
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(264, 232)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(25, 17)
        Me._Label2_5.TabIndex = 26
        Me._Label2_5.Text = "～"
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(264, 136)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(25, 17)
        Me._Label2_2.TabIndex = 19
        Me._Label2_2.Text = "～"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(264, 104)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(25, 17)
        Me._Label2_1.TabIndex = 14
        Me._Label2_1.Text = "～"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(264, 72)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(25, 17)
        Me._Label2_0.TabIndex = 9
        Me._Label2_0.Text = "～"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(464, 40)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(193, 17)
        Me._Label1_4.TabIndex = 4
        Me._Label1_4.Text = "検索結果：表示項目"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(8, 444)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(193, 17)
        Me._Label1_3.TabIndex = 3
        Me._Label1_3.Text = "検索条件：数値条件"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(8, 304)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(193, 17)
        Me._Label1_2.TabIndex = 2
        Me._Label1_2.Text = "検索条件：判定結果条件"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(8, 40)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(193, 17)
        Me._Label1_1.TabIndex = 1
        Me._Label1_1.Text = "検索条件：一般条件"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Yellow
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(272, 4)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(409, 21)
        Me._Label1_0.TabIndex = 0
        Me._Label1_0.Text = "輸出向試験機 試験実績 検索"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmEffectSearchCondition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(931, 694)
        Me.Controls.Add(Me._Check1_3)
        Me.Controls.Add(Me._Text1_3)
        Me.Controls.Add(Me._Check2_3)
        Me.Controls.Add(Me._Text2_3)
        Me.Controls.Add(Me._Combo4_0)
        Me.Controls.Add(Me._Command1_3)
        Me.Controls.Add(Me._Command1_2)
        Me.Controls.Add(Me._Command1_1)
        Me.Controls.Add(Me._Command1_0)
        Me.Controls.Add(Me._Combo3_19)
        Me.Controls.Add(Me._Combo3_18)
        Me.Controls.Add(Me._Combo3_17)
        Me.Controls.Add(Me._Combo3_16)
        Me.Controls.Add(Me._Combo3_15)
        Me.Controls.Add(Me._Combo3_14)
        Me.Controls.Add(Me._Combo3_13)
        Me.Controls.Add(Me._Combo3_12)
        Me.Controls.Add(Me._Combo3_11)
        Me.Controls.Add(Me._Combo3_10)
        Me.Controls.Add(Me._Combo3_9)
        Me.Controls.Add(Me._Combo3_8)
        Me.Controls.Add(Me._Combo3_7)
        Me.Controls.Add(Me._Combo3_6)
        Me.Controls.Add(Me._Combo3_5)
        Me.Controls.Add(Me._Combo3_4)
        Me.Controls.Add(Me._Combo3_3)
        Me.Controls.Add(Me._Combo3_2)
        Me.Controls.Add(Me._Combo3_1)
        Me.Controls.Add(Me._Combo3_0)
        Me.Controls.Add(Me._Text4_2)
        Me.Controls.Add(Me._Check4_2)
        Me.Controls.Add(Me._Text3_2)
        Me.Controls.Add(Me._Combo2_2)
        Me.Controls.Add(Me._Check3_2)
        Me.Controls.Add(Me._Text4_1)
        Me.Controls.Add(Me._Check4_1)
        Me.Controls.Add(Me._Text3_1)
        Me.Controls.Add(Me._Combo2_1)
        Me.Controls.Add(Me._Check3_1)
        Me.Controls.Add(Me._Text4_0)
        Me.Controls.Add(Me._Check4_0)
        Me.Controls.Add(Me._Text3_0)
        Me.Controls.Add(Me._Combo2_0)
        Me.Controls.Add(Me._Check3_0)
        Me.Controls.Add(Me._Text2_9)
        Me.Controls.Add(Me._Check2_9)
        Me.Controls.Add(Me._Text1_9)
        Me.Controls.Add(Me._Check1_9)
        Me.Controls.Add(Me._Text2_8)
        Me.Controls.Add(Me._Check2_8)
        Me.Controls.Add(Me._Text1_8)
        Me.Controls.Add(Me._Check1_8)
        Me.Controls.Add(Me._Combo1_7)
        Me.Controls.Add(Me._Check1_7)
        Me.Controls.Add(Me._Text2_6)
        Me.Controls.Add(Me._Check2_6)
        Me.Controls.Add(Me._Text1_6)
        Me.Controls.Add(Me._Check1_6)
        Me.Controls.Add(Me._Text2_5)
        Me.Controls.Add(Me._Check2_5)
        Me.Controls.Add(Me._Text1_5)
        Me.Controls.Add(Me._Check1_5)
        Me.Controls.Add(Me._Combo1_4)
        Me.Controls.Add(Me._Check1_4)
        Me.Controls.Add(Me._Text2_2)
        Me.Controls.Add(Me._Check2_2)
        Me.Controls.Add(Me._Text1_2)
        Me.Controls.Add(Me._Check1_2)
        Me.Controls.Add(Me._Text2_1)
        Me.Controls.Add(Me._Check2_1)
        Me.Controls.Add(Me._Text1_1)
        Me.Controls.Add(Me._Check1_1)
        Me.Controls.Add(Me._Text2_0)
        Me.Controls.Add(Me._Check2_0)
        Me.Controls.Add(Me._Text1_0)
        Me.Controls.Add(Me._Check1_0)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label4_19)
        Me.Controls.Add(Me._Label4_18)
        Me.Controls.Add(Me._Label4_17)
        Me.Controls.Add(Me._Label4_16)
        Me.Controls.Add(Me._Label4_15)
        Me.Controls.Add(Me._Label4_14)
        Me.Controls.Add(Me._Label4_13)
        Me.Controls.Add(Me._Label4_12)
        Me.Controls.Add(Me._Label4_11)
        Me.Controls.Add(Me._Label4_10)
        Me.Controls.Add(Me._Label4_9)
        Me.Controls.Add(Me._Label4_8)
        Me.Controls.Add(Me._Label4_7)
        Me.Controls.Add(Me._Label4_6)
        Me.Controls.Add(Me._Label4_5)
        Me.Controls.Add(Me._Label4_4)
        Me.Controls.Add(Me._Label4_3)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label2_9)
        Me.Controls.Add(Me._Label2_8)
        Me.Controls.Add(Me._Label2_6)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MinimizeBox = False
        Me.Name = "frmEffectSearchCondition"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "実績検索条件"
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
