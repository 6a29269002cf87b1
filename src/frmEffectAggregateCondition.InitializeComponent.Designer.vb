Partial Class frmEffectAggregateCondition
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

		components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Shape1_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Shape1_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Shape1_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Shape1_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Combo2_4 = New System.Windows.Forms.ComboBox
		Me._Check3_4 = New System.Windows.Forms.CheckBox
		Me._Combo2_3 = New System.Windows.Forms.ComboBox
		Me._Check3_3 = New System.Windows.Forms.CheckBox
		Me._Combo3_9 = New System.Windows.Forms.ComboBox
		Me._Combo5_9 = New System.Windows.Forms.ComboBox
		Me._Check3_2 = New System.Windows.Forms.CheckBox
		Me._Combo2_2 = New System.Windows.Forms.ComboBox
		Me._Combo2_1 = New System.Windows.Forms.ComboBox
		Me._Check3_1 = New System.Windows.Forms.CheckBox
		Me._Check3_0 = New System.Windows.Forms.CheckBox
		Me._Check1_0 = New System.Windows.Forms.CheckBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me._Check2_0 = New System.Windows.Forms.CheckBox
		Me._Text2_0 = New System.Windows.Forms.TextBox
		Me._Check1_1 = New System.Windows.Forms.CheckBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Check2_1 = New System.Windows.Forms.CheckBox
		Me._Text2_1 = New System.Windows.Forms.TextBox
		Me._Check1_2 = New System.Windows.Forms.CheckBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me._Check2_2 = New System.Windows.Forms.CheckBox
		Me._Text2_2 = New System.Windows.Forms.TextBox
		Me._Check1_4 = New System.Windows.Forms.CheckBox
		Me._Combo1_4 = New System.Windows.Forms.ComboBox
		Me._Check1_5 = New System.Windows.Forms.CheckBox
		Me._Text1_5 = New System.Windows.Forms.TextBox
		Me._Check2_5 = New System.Windows.Forms.CheckBox
		Me._Text2_5 = New System.Windows.Forms.TextBox
		Me._Check1_6 = New System.Windows.Forms.CheckBox
		Me._Text1_6 = New System.Windows.Forms.TextBox
		Me._Check2_6 = New System.Windows.Forms.CheckBox
		Me._Text2_6 = New System.Windows.Forms.TextBox
		Me._Check1_7 = New System.Windows.Forms.CheckBox
		Me._Combo1_7 = New System.Windows.Forms.ComboBox
		Me._Check1_8 = New System.Windows.Forms.CheckBox
		Me._Text1_8 = New System.Windows.Forms.TextBox
		Me._Check2_8 = New System.Windows.Forms.CheckBox
		Me._Text2_8 = New System.Windows.Forms.TextBox
		Me._Check1_9 = New System.Windows.Forms.CheckBox
		Me._Text1_9 = New System.Windows.Forms.TextBox
		Me._Check2_9 = New System.Windows.Forms.CheckBox
		Me._Text2_9 = New System.Windows.Forms.TextBox
		Me._Text2_3 = New System.Windows.Forms.TextBox
		Me._Check2_3 = New System.Windows.Forms.CheckBox
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me._Check1_3 = New System.Windows.Forms.CheckBox
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._Command1_2 = New System.Windows.Forms.Button
		Me._Command1_3 = New System.Windows.Forms.Button
		Me._Combo5_8 = New System.Windows.Forms.ComboBox
		Me._Combo3_8 = New System.Windows.Forms.ComboBox
		Me._Combo5_7 = New System.Windows.Forms.ComboBox
		Me._Combo3_7 = New System.Windows.Forms.ComboBox
		Me._Combo5_6 = New System.Windows.Forms.ComboBox
		Me._Combo3_6 = New System.Windows.Forms.ComboBox
		Me._Combo5_5 = New System.Windows.Forms.ComboBox
		Me._Combo3_5 = New System.Windows.Forms.ComboBox
		Me._Combo5_4 = New System.Windows.Forms.ComboBox
		Me._Combo3_4 = New System.Windows.Forms.ComboBox
		Me._Combo5_3 = New System.Windows.Forms.ComboBox
		Me._Combo3_3 = New System.Windows.Forms.ComboBox
		Me._Combo5_2 = New System.Windows.Forms.ComboBox
		Me._Combo5_1 = New System.Windows.Forms.ComboBox
		Me._Combo5_0 = New System.Windows.Forms.ComboBox
		Me._Combo3_2 = New System.Windows.Forms.ComboBox
		Me._Combo3_1 = New System.Windows.Forms.ComboBox
		Me._Combo3_0 = New System.Windows.Forms.ComboBox
		Me._Combo4_0 = New System.Windows.Forms.ComboBox
		Me._Combo2_0 = New System.Windows.Forms.ComboBox
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
		Me._Label4_9 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_6 = New System.Windows.Forms.Label
		Me._Label2_8 = New System.Windows.Forms.Label
		Me._Label2_9 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._Label4_8 = New System.Windows.Forms.Label
		Me._Label4_7 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label4_2 = New System.Windows.Forms.Label
		Me._Label4_3 = New System.Windows.Forms.Label
		Me._Label4_4 = New System.Windows.Forms.Label
		Me._Label4_5 = New System.Windows.Forms.Label
		Me._Label4_6 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check3 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo3 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo4 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo5 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Shape1 = New VBCommon.Control.RectangleShapeArray
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Shape1_2, Me._Shape1_1, Me._Shape1_0, Me._Shape1_3})
		Me.ShapeContainer1.Size = New System.Drawing.Size(872, 637)
		Me.ShapeContainer1.TabIndex = 19
		Me.ShapeContainer1.TabStop = False
		'
		'_Shape1_2
		'
		Me._Shape1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Shape1_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Shape1_2.FillColor = System.Drawing.Color.Black
		Me._Shape1_2.Location = New System.Drawing.Point(8, 456)
		Me._Shape1_2.Name = "_Shape1_2"
		Me._Shape1_2.Size = New System.Drawing.Size(441, 173)
		'
		'_Shape1_1
		'
		Me._Shape1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Shape1_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Shape1_1.FillColor = System.Drawing.Color.Black
		Me._Shape1_1.Location = New System.Drawing.Point(8, 320)
		Me._Shape1_1.Name = "_Shape1_1"
		Me._Shape1_1.Size = New System.Drawing.Size(441, 113)
		'
		'_Shape1_0
		'
		Me._Shape1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Shape1_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Shape1_0.FillColor = System.Drawing.Color.Black
		Me._Shape1_0.Location = New System.Drawing.Point(8, 56)
		Me._Shape1_0.Name = "_Shape1_0"
		Me._Shape1_0.Size = New System.Drawing.Size(441, 241)
		'
		'_Shape1_3
		'
		Me._Shape1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Shape1_3.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Shape1_3.FillColor = System.Drawing.Color.Black
		Me._Shape1_3.Location = New System.Drawing.Point(464, 56)
		Me._Shape1_3.Name = "_Shape1_3"
		Me._Shape1_3.Size = New System.Drawing.Size(393, 341)
		'
		'_Combo2_4
		'
		Me._Combo2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_4.Enabled = False
		Me._Combo2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_4, CType(4, Short))
		Me._Combo2_4.Location = New System.Drawing.Point(136, 596)
		Me._Combo2_4.Name = "_Combo2_4"
		Me._Combo2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_4.Size = New System.Drawing.Size(217, 23)
		Me._Combo2_4.TabIndex = 43
		'
		'_Check3_4
		'
		Me._Check3_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(Me._Check3_4, CType(4, Short))
		Me._Check3_4.Location = New System.Drawing.Point(24, 596)
		Me._Check3_4.Name = "_Check3_4"
		Me._Check3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_4.Size = New System.Drawing.Size(105, 25)
		Me._Check3_4.TabIndex = 93
		Me._Check3_4.Text = "基準５"
		Me._Check3_4.UseVisualStyleBackColor = False
		'
		'_Combo2_3
		'
		Me._Combo2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_3.Enabled = False
		Me._Combo2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_3, CType(3, Short))
		Me._Combo2_3.Location = New System.Drawing.Point(136, 564)
		Me._Combo2_3.Name = "_Combo2_3"
		Me._Combo2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_3.Size = New System.Drawing.Size(217, 23)
		Me._Combo2_3.TabIndex = 42
		'
		'_Check3_3
		'
		Me._Check3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(Me._Check3_3, CType(3, Short))
		Me._Check3_3.Location = New System.Drawing.Point(24, 564)
		Me._Check3_3.Name = "_Check3_3"
		Me._Check3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_3.Size = New System.Drawing.Size(105, 25)
		Me._Check3_3.TabIndex = 91
		Me._Check3_3.Text = "基準４"
		Me._Check3_3.UseVisualStyleBackColor = False
		'
		'_Combo3_9
		'
		Me._Combo3_9.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_9, CType(9, Short))
		Me._Combo3_9.Location = New System.Drawing.Point(530, 360)
		Me._Combo3_9.Name = "_Combo3_9"
		Me._Combo3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_9.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_9.TabIndex = 63
		'
		'_Combo5_9
		'
		Me._Combo5_9.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_9, CType(9, Short))
		Me._Combo5_9.Location = New System.Drawing.Point(730, 360)
		Me._Combo5_9.Name = "_Combo5_9"
		Me._Combo5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_9.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_9.TabIndex = 64
		'
		'_Check3_2
		'
		Me._Check3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(Me._Check3_2, CType(2, Short))
		Me._Check3_2.Location = New System.Drawing.Point(24, 532)
		Me._Check3_2.Name = "_Check3_2"
		Me._Check3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_2.Size = New System.Drawing.Size(105, 25)
		Me._Check3_2.TabIndex = 87
		Me._Check3_2.Text = "基準３"
		Me._Check3_2.UseVisualStyleBackColor = False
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
		Me._Combo2_2.Location = New System.Drawing.Point(136, 532)
		Me._Combo2_2.Name = "_Combo2_2"
		Me._Combo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_2.Size = New System.Drawing.Size(217, 23)
		Me._Combo2_2.TabIndex = 41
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
		Me._Combo2_1.Location = New System.Drawing.Point(136, 500)
		Me._Combo2_1.Name = "_Combo2_1"
		Me._Combo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_1.Size = New System.Drawing.Size(217, 23)
		Me._Combo2_1.TabIndex = 40
		'
		'_Check3_1
		'
		Me._Check3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(Me._Check3_1, CType(1, Short))
		Me._Check3_1.Location = New System.Drawing.Point(24, 500)
		Me._Check3_1.Name = "_Check3_1"
		Me._Check3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_1.Size = New System.Drawing.Size(105, 25)
		Me._Check3_1.TabIndex = 84
		Me._Check3_1.Text = "基準２"
		Me._Check3_1.UseVisualStyleBackColor = False
		'
		'_Check3_0
		'
		Me._Check3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(Me._Check3_0, CType(0, Short))
		Me._Check3_0.Location = New System.Drawing.Point(24, 468)
		Me._Check3_0.Name = "_Check3_0"
		Me._Check3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_0.Size = New System.Drawing.Size(105, 25)
		Me._Check3_0.TabIndex = 83
		Me._Check3_0.Text = "基準１"
		Me._Check3_0.UseVisualStyleBackColor = False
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
		Me._Text1_2.TabIndex = 10
		Me._Text1_2.Text = "Text1"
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
		Me._Check2_2.TabIndex = 11
		Me._Check2_2.UseVisualStyleBackColor = False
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
		Me._Text2_2.TabIndex = 12
		Me._Text2_2.Text = "Text2"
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
		Me._Check1_4.TabIndex = 18
		Me._Check1_4.Text = "識別区分"
		Me._Check1_4.UseVisualStyleBackColor = False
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
		Me._Combo1_4.TabIndex = 19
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
		Me._Check1_5.TabIndex = 20
		Me._Check1_5.Text = "素子No."
		Me._Check1_5.UseVisualStyleBackColor = False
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
		Me._Text1_5.TabIndex = 21
		Me._Text1_5.Text = "Text1"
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
		Me._Check2_5.TabIndex = 23
		Me._Check2_5.UseVisualStyleBackColor = False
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
		Me._Text2_5.TabIndex = 24
		Me._Text2_5.Text = "Text2"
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
		Me._Check1_6.TabIndex = 28
		Me._Check1_6.Text = "試験日"
		Me._Check1_6.UseVisualStyleBackColor = False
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
		Me._Text1_6.TabIndex = 29
		Me._Text1_6.Text = "2004/03/20"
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
		Me._Check2_6.TabIndex = 30
		Me._Check2_6.UseVisualStyleBackColor = False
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
		Me._Text2_6.TabIndex = 31
		Me._Text2_6.Text = "Text2"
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
		Me._Check1_7.TabIndex = 32
		Me._Check1_7.Text = "判定内容"
		Me._Check1_7.UseVisualStyleBackColor = False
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
		Me._Combo1_7.TabIndex = 33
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
		Me._Check1_8.TabIndex = 34
		Me._Check1_8.Text = "判定級数"
		Me._Check1_8.UseVisualStyleBackColor = False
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
		Me._Text1_8.TabIndex = 35
		Me._Text1_8.Text = "Text1"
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
		Me._Check2_8.TabIndex = 33
		Me._Check2_8.UseVisualStyleBackColor = False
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
		Me._Text2_8.TabIndex = 34
		Me._Text2_8.Text = "Text2"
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
		Me._Check1_9.TabIndex = 35
		Me._Check1_9.Text = "排出先"
		Me._Check1_9.UseVisualStyleBackColor = False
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
		Me._Text1_9.TabIndex = 36
		Me._Text1_9.Text = "Text1"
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
		Me._Check2_9.TabIndex = 37
		Me._Check2_9.UseVisualStyleBackColor = False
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
		Me._Text2_9.TabIndex = 38
		Me._Text2_9.Text = "Text2"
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
		Me._Text2_3.TabIndex = 17
		Me._Text2_3.Text = "Text2"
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
		Me._Check2_3.TabIndex = 16
		Me._Check2_3.UseVisualStyleBackColor = False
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
		Me._Text1_3.TabIndex = 15
		Me._Text1_3.Text = "Text1"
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
		Me._Check1_3.TabIndex = 14
		Me._Check1_3.Text = "試験ロット"
		Me._Check1_3.UseVisualStyleBackColor = False
		'
		'_Command1_0
		'
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
		Me._Command1_0.Location = New System.Drawing.Point(680, 408)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(177, 49)
		Me._Command1_0.TabIndex = 65
		Me._Command1_0.Text = "閉じる"
		Me._Command1_0.UseVisualStyleBackColor = False
		'
		'_Command1_1
		'
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
		Me._Command1_1.Location = New System.Drawing.Point(680, 464)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(177, 49)
		Me._Command1_1.TabIndex = 66
		Me._Command1_1.Text = "条件ファイル読込"
		Me._Command1_1.UseVisualStyleBackColor = False
		'
		'_Command1_2
		'
		Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
		Me._Command1_2.Location = New System.Drawing.Point(680, 520)
		Me._Command1_2.Name = "_Command1_2"
		Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_2.Size = New System.Drawing.Size(177, 49)
		Me._Command1_2.TabIndex = 67
		Me._Command1_2.Text = "条件ファイル保存"
		Me._Command1_2.UseVisualStyleBackColor = False
		'
		'_Command1_3
		'
		Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
		Me._Command1_3.Location = New System.Drawing.Point(680, 576)
		Me._Command1_3.Name = "_Command1_3"
		Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_3.Size = New System.Drawing.Size(177, 49)
		Me._Command1_3.TabIndex = 68
		Me._Command1_3.Text = "集計実行"
		Me._Command1_3.UseVisualStyleBackColor = False
		'
		'_Combo5_8
		'
		Me._Combo5_8.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_8, CType(8, Short))
		Me._Combo5_8.Location = New System.Drawing.Point(730, 332)
		Me._Combo5_8.Name = "_Combo5_8"
		Me._Combo5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_8.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_8.TabIndex = 62
		'
		'_Combo3_8
		'
		Me._Combo3_8.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_8, CType(8, Short))
		Me._Combo3_8.Location = New System.Drawing.Point(530, 332)
		Me._Combo3_8.Name = "_Combo3_8"
		Me._Combo3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_8.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_8.TabIndex = 61
		'
		'_Combo5_7
		'
		Me._Combo5_7.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_7, CType(7, Short))
		Me._Combo5_7.Location = New System.Drawing.Point(730, 304)
		Me._Combo5_7.Name = "_Combo5_7"
		Me._Combo5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_7.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_7.TabIndex = 60
		'
		'_Combo3_7
		'
		Me._Combo3_7.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_7, CType(7, Short))
		Me._Combo3_7.Location = New System.Drawing.Point(530, 304)
		Me._Combo3_7.Name = "_Combo3_7"
		Me._Combo3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_7.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_7.TabIndex = 59
		'
		'_Combo5_6
		'
		Me._Combo5_6.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_6, CType(6, Short))
		Me._Combo5_6.Location = New System.Drawing.Point(730, 276)
		Me._Combo5_6.Name = "_Combo5_6"
		Me._Combo5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_6.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_6.TabIndex = 58
		'
		'_Combo3_6
		'
		Me._Combo3_6.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_6, CType(6, Short))
		Me._Combo3_6.Location = New System.Drawing.Point(530, 276)
		Me._Combo3_6.Name = "_Combo3_6"
		Me._Combo3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_6.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_6.TabIndex = 57
		'
		'_Combo5_5
		'
		Me._Combo5_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_5, CType(5, Short))
		Me._Combo5_5.Location = New System.Drawing.Point(730, 248)
		Me._Combo5_5.Name = "_Combo5_5"
		Me._Combo5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_5.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_5.TabIndex = 56
		'
		'_Combo3_5
		'
		Me._Combo3_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_5, CType(5, Short))
		Me._Combo3_5.Location = New System.Drawing.Point(530, 248)
		Me._Combo3_5.Name = "_Combo3_5"
		Me._Combo3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_5.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_5.TabIndex = 55
		'
		'_Combo5_4
		'
		Me._Combo5_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_4, CType(4, Short))
		Me._Combo5_4.Location = New System.Drawing.Point(730, 220)
		Me._Combo5_4.Name = "_Combo5_4"
		Me._Combo5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_4.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_4.TabIndex = 54
		'
		'_Combo3_4
		'
		Me._Combo3_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_4, CType(4, Short))
		Me._Combo3_4.Location = New System.Drawing.Point(530, 220)
		Me._Combo3_4.Name = "_Combo3_4"
		Me._Combo3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_4.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_4.TabIndex = 53
		'
		'_Combo5_3
		'
		Me._Combo5_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_3, CType(3, Short))
		Me._Combo5_3.Location = New System.Drawing.Point(730, 192)
		Me._Combo5_3.Name = "_Combo5_3"
		Me._Combo5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_3.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_3.TabIndex = 52
		'
		'_Combo3_3
		'
		Me._Combo3_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_3, CType(3, Short))
		Me._Combo3_3.Location = New System.Drawing.Point(530, 192)
		Me._Combo3_3.Name = "_Combo3_3"
		Me._Combo3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_3.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_3.TabIndex = 51
		'
		'_Combo5_2
		'
		Me._Combo5_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_2, CType(2, Short))
		Me._Combo5_2.Location = New System.Drawing.Point(730, 164)
		Me._Combo5_2.Name = "_Combo5_2"
		Me._Combo5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_2.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_2.TabIndex = 50
		'
		'_Combo5_1
		'
		Me._Combo5_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_1, CType(1, Short))
		Me._Combo5_1.Location = New System.Drawing.Point(730, 136)
		Me._Combo5_1.Name = "_Combo5_1"
		Me._Combo5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_1.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_1.TabIndex = 48
		'
		'_Combo5_0
		'
		Me._Combo5_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo5_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_0, CType(0, Short))
		Me._Combo5_0.Location = New System.Drawing.Point(730, 108)
		Me._Combo5_0.Name = "_Combo5_0"
		Me._Combo5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_0.Size = New System.Drawing.Size(121, 23)
		Me._Combo5_0.TabIndex = 46
		'
		'_Combo3_2
		'
		Me._Combo3_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_2, CType(2, Short))
		Me._Combo3_2.Location = New System.Drawing.Point(530, 164)
		Me._Combo3_2.Name = "_Combo3_2"
		Me._Combo3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_2.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_2.TabIndex = 49
		'
		'_Combo3_1
		'
		Me._Combo3_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_1, CType(1, Short))
		Me._Combo3_1.Location = New System.Drawing.Point(530, 136)
		Me._Combo3_1.Name = "_Combo3_1"
		Me._Combo3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_1.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_1.TabIndex = 47
		'
		'_Combo3_0
		'
		Me._Combo3_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_0, CType(0, Short))
		Me._Combo3_0.Location = New System.Drawing.Point(530, 108)
		Me._Combo3_0.Name = "_Combo3_0"
		Me._Combo3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_0.Size = New System.Drawing.Size(193, 23)
		Me._Combo3_0.TabIndex = 45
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
		Me._Combo4_0.TabIndex = 44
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
		Me._Combo2_0.Location = New System.Drawing.Point(136, 468)
		Me._Combo2_0.Name = "_Combo2_0"
		Me._Combo2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_0.Size = New System.Drawing.Size(217, 23)
		Me._Combo2_0.TabIndex = 39
		'
		'_Label4_9
		'
		Me._Label4_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_9, CType(9, Short))
		Me._Label4_9.Location = New System.Drawing.Point(467, 362)
		Me._Label4_9.Name = "_Label4_9"
		Me._Label4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_9.Size = New System.Drawing.Size(60, 17)
		Me._Label4_9.TabIndex = 90
		Me._Label4_9.Text = "項目 1"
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
		Me._Label1_1.TabIndex = 82
		Me._Label1_1.Text = "検索条件：一般条件"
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
		Me._Label1_2.TabIndex = 81
		Me._Label1_2.Text = "検索条件：判定結果条件"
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
		Me._Label2_0.TabIndex = 80
		Me._Label2_0.Text = "～"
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
		Me._Label2_1.TabIndex = 79
		Me._Label2_1.Text = "～"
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
		Me._Label2_2.TabIndex = 78
		Me._Label2_2.Text = "～"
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
		Me._Label2_5.TabIndex = 77
		Me._Label2_5.Text = "～"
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
		Me._Label2_6.TabIndex = 76
		Me._Label2_6.Text = "～"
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
		Me._Label2_8.TabIndex = 75
		Me._Label2_8.Text = "～"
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
		Me._Label2_9.TabIndex = 74
		Me._Label2_9.Text = "～"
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
		Me._Label2_3.TabIndex = 73
		Me._Label2_3.Text = "～"
		'
		'_Label4_8
		'
		Me._Label4_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_8, CType(8, Short))
		Me._Label4_8.Location = New System.Drawing.Point(467, 334)
		Me._Label4_8.Name = "_Label4_8"
		Me._Label4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_8.Size = New System.Drawing.Size(60, 17)
		Me._Label4_8.TabIndex = 32
		Me._Label4_8.Text = "項目 1"
		'
		'_Label4_7
		'
		Me._Label4_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_7, CType(7, Short))
		Me._Label4_7.Location = New System.Drawing.Point(467, 306)
		Me._Label4_7.Name = "_Label4_7"
		Me._Label4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_7.Size = New System.Drawing.Size(60, 17)
		Me._Label4_7.TabIndex = 31
		Me._Label4_7.Text = "項目 1"
		'
		'_Label4_0
		'
		Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
		Me._Label4_0.Location = New System.Drawing.Point(467, 110)
		Me._Label4_0.Name = "_Label4_0"
		Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_0.Size = New System.Drawing.Size(60, 17)
		Me._Label4_0.TabIndex = 30
		Me._Label4_0.Text = "項目 1"
		'
		'_Label4_1
		'
		Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
		Me._Label4_1.Location = New System.Drawing.Point(467, 138)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(60, 17)
		Me._Label4_1.TabIndex = 29
		Me._Label4_1.Text = "項目 1"
		'
		'_Label4_2
		'
		Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
		Me._Label4_2.Location = New System.Drawing.Point(467, 166)
		Me._Label4_2.Name = "_Label4_2"
		Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_2.Size = New System.Drawing.Size(60, 17)
		Me._Label4_2.TabIndex = 28
		Me._Label4_2.Text = "項目 1"
		'
		'_Label4_3
		'
		Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
		Me._Label4_3.Location = New System.Drawing.Point(467, 194)
		Me._Label4_3.Name = "_Label4_3"
		Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_3.Size = New System.Drawing.Size(60, 17)
		Me._Label4_3.TabIndex = 27
		Me._Label4_3.Text = "項目 1"
		'
		'_Label4_4
		'
		Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
		Me._Label4_4.Location = New System.Drawing.Point(467, 222)
		Me._Label4_4.Name = "_Label4_4"
		Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_4.Size = New System.Drawing.Size(60, 17)
		Me._Label4_4.TabIndex = 26
		Me._Label4_4.Text = "項目 1"
		'
		'_Label4_5
		'
		Me._Label4_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
		Me._Label4_5.Location = New System.Drawing.Point(467, 250)
		Me._Label4_5.Name = "_Label4_5"
		Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_5.Size = New System.Drawing.Size(60, 17)
		Me._Label4_5.TabIndex = 25
		Me._Label4_5.Text = "項目 1"
		'
		'_Label4_6
		'
		Me._Label4_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label4_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
		Me._Label4_6.Location = New System.Drawing.Point(467, 278)
		Me._Label4_6.Name = "_Label4_6"
		Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_6.Size = New System.Drawing.Size(60, 17)
		Me._Label4_6.TabIndex = 24
		Me._Label4_6.Text = "項目 1"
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
		Me._Label1_4.TabIndex = 5
		Me._Label1_4.Text = "検索結果：表示項目"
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
		Me._Label1_5.TabIndex = 4
		Me._Label1_5.Text = "項目数"
		'
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(8, 440)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(193, 17)
		Me._Label1_3.TabIndex = 1
		Me._Label1_3.Text = "集計基準"
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.Yellow
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(224, 4)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(409, 21)
		Me._Label1_0.TabIndex = 0
		Me._Label1_0.Text = "試験実績 集計"
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmEffectAggregateCondition
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(872, 637)
		Me.Controls.Add(Me._Combo2_4)
		Me.Controls.Add(Me._Check3_4)
		Me.Controls.Add(Me._Combo2_3)
		Me.Controls.Add(Me._Check3_3)
		Me.Controls.Add(Me._Combo3_9)
		Me.Controls.Add(Me._Combo5_9)
		Me.Controls.Add(Me._Check3_2)
		Me.Controls.Add(Me._Combo2_2)
		Me.Controls.Add(Me._Combo2_1)
		Me.Controls.Add(Me._Check3_1)
		Me.Controls.Add(Me._Check3_0)
		Me.Controls.Add(Me._Check1_0)
		Me.Controls.Add(Me._Text1_0)
		Me.Controls.Add(Me._Check2_0)
		Me.Controls.Add(Me._Text2_0)
		Me.Controls.Add(Me._Check1_1)
		Me.Controls.Add(Me._Text1_1)
		Me.Controls.Add(Me._Check2_1)
		Me.Controls.Add(Me._Text2_1)
		Me.Controls.Add(Me._Check1_2)
		Me.Controls.Add(Me._Text1_2)
		Me.Controls.Add(Me._Check2_2)
		Me.Controls.Add(Me._Text2_2)
		Me.Controls.Add(Me._Check1_4)
		Me.Controls.Add(Me._Combo1_4)
		Me.Controls.Add(Me._Check1_5)
		Me.Controls.Add(Me._Text1_5)
		Me.Controls.Add(Me._Check2_5)
		Me.Controls.Add(Me._Text2_5)
		Me.Controls.Add(Me._Check1_6)
		Me.Controls.Add(Me._Text1_6)
		Me.Controls.Add(Me._Check2_6)
		Me.Controls.Add(Me._Text2_6)
		Me.Controls.Add(Me._Check1_7)
		Me.Controls.Add(Me._Combo1_7)
		Me.Controls.Add(Me._Check1_8)
		Me.Controls.Add(Me._Text1_8)
		Me.Controls.Add(Me._Check2_8)
		Me.Controls.Add(Me._Text2_8)
		Me.Controls.Add(Me._Check1_9)
		Me.Controls.Add(Me._Text1_9)
		Me.Controls.Add(Me._Check2_9)
		Me.Controls.Add(Me._Text2_9)
		Me.Controls.Add(Me._Text2_3)
		Me.Controls.Add(Me._Check2_3)
		Me.Controls.Add(Me._Text1_3)
		Me.Controls.Add(Me._Check1_3)
		Me.Controls.Add(Me._Command1_0)
		Me.Controls.Add(Me._Command1_1)
		Me.Controls.Add(Me._Command1_2)
		Me.Controls.Add(Me._Command1_3)
		Me.Controls.Add(Me._Combo5_8)
		Me.Controls.Add(Me._Combo3_8)
		Me.Controls.Add(Me._Combo5_7)
		Me.Controls.Add(Me._Combo3_7)
		Me.Controls.Add(Me._Combo5_6)
		Me.Controls.Add(Me._Combo3_6)
		Me.Controls.Add(Me._Combo5_5)
		Me.Controls.Add(Me._Combo3_5)
		Me.Controls.Add(Me._Combo5_4)
		Me.Controls.Add(Me._Combo3_4)
		Me.Controls.Add(Me._Combo5_3)
		Me.Controls.Add(Me._Combo3_3)
		Me.Controls.Add(Me._Combo5_2)
		Me.Controls.Add(Me._Combo5_1)
		Me.Controls.Add(Me._Combo5_0)
		Me.Controls.Add(Me._Combo3_2)
		Me.Controls.Add(Me._Combo3_1)
		Me.Controls.Add(Me._Combo3_0)
		Me.Controls.Add(Me._Combo4_0)
		Me.Controls.Add(Me._Combo2_0)
		Me.Controls.Add(Me._Label4_9)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._Label2_2)
		Me.Controls.Add(Me._Label2_5)
		Me.Controls.Add(Me._Label2_6)
		Me.Controls.Add(Me._Label2_8)
		Me.Controls.Add(Me._Label2_9)
		Me.Controls.Add(Me._Label2_3)
		Me.Controls.Add(Me._Label4_8)
		Me.Controls.Add(Me._Label4_7)
		Me.Controls.Add(Me._Label4_0)
		Me.Controls.Add(Me._Label4_1)
		Me.Controls.Add(Me._Label4_2)
		Me.Controls.Add(Me._Label4_3)
		Me.Controls.Add(Me._Label4_4)
		Me.Controls.Add(Me._Label4_5)
		Me.Controls.Add(Me._Label4_6)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MinimizeBox = False
		Me.Name = "frmEffectAggregateCondition"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "実績集計検索"
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
