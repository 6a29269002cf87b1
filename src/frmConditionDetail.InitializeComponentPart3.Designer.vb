Partial Friend Class frmConditionDetail
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        _Label1_1.Name = "_Label1_1"
        _Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_1.Size = New System.Drawing.Size(305, 21)
        _Label1_1.TabIndex = 63
        _Label1_1.Text = "( a * 変数1 ) / ( b * 変数2 )"
        _Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Frame3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        _Frame3_1.Controls.Add(_Check4_1)
        _Frame3_1.Controls.Add(_Check3_1)
        _Frame3_1.Controls.Add(_Text6_1)
        _Frame3_1.Controls.Add(_Text7_1)
        _Frame3_1.Controls.Add(_Text3_1)
        _Frame3_1.Controls.Add(_Text4_1)
        _Frame3_1.Controls.Add(_Text5_1)
        _Frame3_1.Controls.Add(_Combo1_1)
        _Frame3_1.Controls.Add(_Combo2_1)
        _Frame3_1.Controls.Add(_Combo3_1)
        _Frame3_1.Controls.Add(_Label1_16)
        _Frame3_1.Controls.Add(_Label1_15)
        _Frame3_1.Controls.Add(_Label1_14)
        _Frame3_1.Controls.Add(_Label1_13)
        _Frame3_1.Controls.Add(_Label1_12)
        _Frame3_1.Controls.Add(_Label1_11)
        _Frame3_1.Cursor = System.Windows.Forms.Cursors.Default
        _Frame3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Frame3.SetIndex(_Frame3_1, CType(1, Short))
        _Frame3_1.Location = New System.Drawing.Point(600, 328)
        _Frame3_1.Name = "_Frame3_1"
        _Frame3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Frame3_1.Size = New System.Drawing.Size(625, 193)
        _Frame3_1.TabIndex = 96
        _Check4_1.BackColor = System.Drawing.SystemColors.Control
        _Check4_1.Cursor = System.Windows.Forms.Cursors.Default
        _Check4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Check4.SetIndex(_Check4_1, CType(1, Short))
        _Check4_1.Location = New System.Drawing.Point(328, 124)
        _Check4_1.Name = "_Check4_1"
        _Check4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check4_1.Size = New System.Drawing.Size(97, 25)
        _Check4_1.TabIndex = 6
        _Check4_1.Text = "上限値"
        _Check4_1.UseVisualStyleBackColor = False
        _Check3_1.BackColor = System.Drawing.SystemColors.Control
        _Check3_1.Cursor = System.Windows.Forms.Cursors.Default
        _Check3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Check3.SetIndex(_Check3_1, CType(1, Short))
        _Check3_1.Location = New System.Drawing.Point(328, 156)
        _Check3_1.Name = "_Check3_1"
        _Check3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check3_1.Size = New System.Drawing.Size(97, 25)
        _Check3_1.TabIndex = 8
        _Check3_1.Text = "下限値"
        _Check3_1.UseVisualStyleBackColor = False
        _Text6_1.AcceptsReturn = True
        _Text6_1.BackColor = System.Drawing.SystemColors.Window
        _Text6_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text6_1.ForeColor = System.Drawing.SystemColors.WindowText
        Text6.SetIndex(_Text6_1, CType(1, Short))
        _Text6_1.Location = New System.Drawing.Point(424, 156)
        _Text6_1.MaxLength = 0
        _Text6_1.Name = "_Text6_1"
        _Text6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text6_1.Size = New System.Drawing.Size(113, 26)
        _Text6_1.TabIndex = 9
        _Text6_1.Text = "Text6"
        _Text6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Text7_1.AcceptsReturn = True
        _Text7_1.BackColor = System.Drawing.SystemColors.Window
        _Text7_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text7_1.ForeColor = System.Drawing.SystemColors.WindowText
        Text7.SetIndex(_Text7_1, CType(1, Short))
        _Text7_1.Location = New System.Drawing.Point(424, 124)
        _Text7_1.MaxLength = 0
        _Text7_1.Name = "_Text7_1"
        _Text7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text7_1.Size = New System.Drawing.Size(113, 26)
        _Text7_1.TabIndex = 7
        _Text7_1.Text = "Text7"
        _Text7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Text3_1.AcceptsReturn = True
        _Text3_1.BackColor = System.Drawing.SystemColors.Window
        _Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Text3.SetIndex(_Text3_1, CType(1, Short))
        _Text3_1.Location = New System.Drawing.Point(24, 4)
        _Text3_1.MaxLength = 0
        _Text3_1.Name = "_Text3_1"
        _Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text3_1.Size = New System.Drawing.Size(241, 26)
        _Text3_1.TabIndex = 0
        _Text3_1.Text = "Text3"
        _Text4_1.AcceptsReturn = True
        _Text4_1.BackColor = System.Drawing.SystemColors.Window
        _Text4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Text4.SetIndex(_Text4_1, CType(1, Short))
        _Text4_1.Location = New System.Drawing.Point(64, 44)
        _Text4_1.MaxLength = 0
        _Text4_1.Name = "_Text4_1"
        _Text4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text4_1.Size = New System.Drawing.Size(129, 26)
        _Text4_1.TabIndex = 1
        _Text4_1.Text = "Text4"
        _Text4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Text5_1.AcceptsReturn = True
        _Text5_1.BackColor = System.Drawing.SystemColors.Window
        _Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Text5.SetIndex(_Text5_1, CType(1, Short))
        _Text5_1.Location = New System.Drawing.Point(64, 84)
        _Text5_1.MaxLength = 0
        _Text5_1.Name = "_Text5_1"
        _Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text5_1.Size = New System.Drawing.Size(129, 26)
        _Text5_1.TabIndex = 3
        _Text5_1.Text = "Text5"
        _Text5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Combo1_1.BackColor = System.Drawing.SystemColors.Window
        _Combo1_1.Cursor = System.Windows.Forms.Cursors.Default
        _Combo1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Combo1.SetIndex(_Combo1_1, CType(1, Short))
        _Combo1_1.Location = New System.Drawing.Point(328, 44)
        _Combo1_1.Name = "_Combo1_1"
        _Combo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo1_1.Size = New System.Drawing.Size(289, 27)
        _Combo1_1.TabIndex = 2
        _Combo2_1.BackColor = System.Drawing.SystemColors.Window
        _Combo2_1.Cursor = System.Windows.Forms.Cursors.Default
        _Combo2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Combo2.SetIndex(_Combo2_1, CType(1, Short))
        _Combo2_1.Location = New System.Drawing.Point(328, 84)
        _Combo2_1.Name = "_Combo2_1"
        _Combo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo2_1.Size = New System.Drawing.Size(289, 27)
        _Combo2_1.TabIndex = 4
        _Combo3_1.BackColor = System.Drawing.SystemColors.Window
        _Combo3_1.Cursor = System.Windows.Forms.Cursors.Default
        _Combo3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Combo3.SetIndex(_Combo3_1, CType(1, Short))
        _Combo3_1.Location = New System.Drawing.Point(72, 140)
        _Combo3_1.Name = "_Combo3_1"
        _Combo3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo3_1.Size = New System.Drawing.Size(193, 27)
        _Combo3_1.TabIndex = 5
        _Label1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_16, CType(16, Short))
        _Label1_16.Location = New System.Drawing.Point(312, 8)
        _Label1_16.Name = "_Label1_16"
        _Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_16.Size = New System.Drawing.Size(305, 21)
        _Label1_16.TabIndex = 108
        _Label1_16.Text = "( a * 変数1 ) / ( b * 変数2 )"
        _Label1_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_15, CType(15, Short))
        _Label1_15.Location = New System.Drawing.Point(24, 44)
        _Label1_15.Name = "_Label1_15"
        _Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_15.Size = New System.Drawing.Size(41, 21)
        _Label1_15.TabIndex = 107
        _Label1_15.Text = "a ="
        _Label1_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_14, CType(14, Short))
        _Label1_14.Location = New System.Drawing.Point(24, 84)
        _Label1_14.Name = "_Label1_14"
        _Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_14.Size = New System.Drawing.Size(41, 21)
        _Label1_14.TabIndex = 106
        _Label1_14.Text = "b ="
        _Label1_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_13, CType(13, Short))
        _Label1_13.Location = New System.Drawing.Point(248, 44)
        _Label1_13.Name = "_Label1_13"
        _Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_13.Size = New System.Drawing.Size(81, 21)
        _Label1_13.TabIndex = 105
        _Label1_13.Text = "変数1 ="
        _Label1_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_12, CType(12, Short))
        _Label1_12.Location = New System.Drawing.Point(248, 84)
        _Label1_12.Name = "_Label1_12"
        _Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_12.Size = New System.Drawing.Size(81, 21)
        _Label1_12.TabIndex = 104
        _Label1_12.Text = "変数2 ="
        _Label1_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_11, CType(11, Short))
        _Label1_11.Location = New System.Drawing.Point(24, 140)
        _Label1_11.Name = "_Label1_11"
        _Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_11.Size = New System.Drawing.Size(49, 21)
        _Label1_11.TabIndex = 103
        _Label1_11.Text = "精度"
        _Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Frame3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        _Frame3_2.Controls.Add(_Check4_2)
        _Frame3_2.Controls.Add(_Check3_2)
        _Frame3_2.Controls.Add(_Text6_2)
        _Frame3_2.Controls.Add(_Text7_2)
        _Frame3_2.Controls.Add(_Text3_2)
        _Frame3_2.Controls.Add(_Text4_2)
        _Frame3_2.Controls.Add(_Text5_2)
        _Frame3_2.Controls.Add(_Combo1_2)
        _Frame3_2.Controls.Add(_Combo2_2)
        _Frame3_2.Controls.Add(_Combo3_2)
        _Frame3_2.Controls.Add(_Label1_24)
        _Frame3_2.Controls.Add(_Label1_23)
        _Frame3_2.Controls.Add(_Label1_22)
        _Frame3_2.Controls.Add(_Label1_21)
        _Frame3_2.Controls.Add(_Label1_20)
        _Frame3_2.Controls.Add(_Label1_19)
        _Frame3_2.Cursor = System.Windows.Forms.Cursors.Default
        _Frame3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Frame3.SetIndex(_Frame3_2, CType(2, Short))
        _Frame3_2.Location = New System.Drawing.Point(600, 560)
        _Frame3_2.Name = "_Frame3_2"
        _Frame3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Frame3_2.Size = New System.Drawing.Size(625, 193)
        _Frame3_2.TabIndex = 109
        _Check4_2.BackColor = System.Drawing.SystemColors.Control
        _Check4_2.Cursor = System.Windows.Forms.Cursors.Default
        _Check4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Check4.SetIndex(_Check4_2, CType(2, Short))
        _Check4_2.Location = New System.Drawing.Point(328, 124)
        _Check4_2.Name = "_Check4_2"
        _Check4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check4_2.Size = New System.Drawing.Size(97, 25)
        _Check4_2.TabIndex = 6
        _Check4_2.Text = "上限値"
        _Check4_2.UseVisualStyleBackColor = False
        _Check3_2.BackColor = System.Drawing.SystemColors.Control
        _Check3_2.Cursor = System.Windows.Forms.Cursors.Default
        _Check3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Check3.SetIndex(_Check3_2, CType(2, Short))
        _Check3_2.Location = New System.Drawing.Point(328, 156)
        _Check3_2.Name = "_Check3_2"
        _Check3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check3_2.Size = New System.Drawing.Size(97, 25)
        _Check3_2.TabIndex = 8
        _Check3_2.Text = "下限値"
        _Check3_2.UseVisualStyleBackColor = False
        _Text6_2.AcceptsReturn = True
        _Text6_2.BackColor = System.Drawing.SystemColors.Window
        _Text6_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text6_2.ForeColor = System.Drawing.SystemColors.WindowText
        Text6.SetIndex(_Text6_2, CType(2, Short))
        _Text6_2.Location = New System.Drawing.Point(424, 156)
        _Text6_2.MaxLength = 0
        _Text6_2.Name = "_Text6_2"
        _Text6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text6_2.Size = New System.Drawing.Size(113, 26)
        _Text6_2.TabIndex = 9
        _Text6_2.Text = "Text6"
        _Text6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Text7_2.AcceptsReturn = True
        _Text7_2.BackColor = System.Drawing.SystemColors.Window
        _Text7_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text7_2.ForeColor = System.Drawing.SystemColors.WindowText
        Text7.SetIndex(_Text7_2, CType(2, Short))
        _Text7_2.Location = New System.Drawing.Point(424, 124)
        _Text7_2.MaxLength = 0
        _Text7_2.Name = "_Text7_2"
        _Text7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text7_2.Size = New System.Drawing.Size(113, 26)
        _Text7_2.TabIndex = 7
        _Text7_2.Text = "Text7"
        _Text7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Text3_2.AcceptsReturn = True
        _Text3_2.BackColor = System.Drawing.SystemColors.Window
        _Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Text3.SetIndex(_Text3_2, CType(2, Short))
        _Text3_2.Location = New System.Drawing.Point(24, 4)
        _Text3_2.MaxLength = 0
        _Text3_2.Name = "_Text3_2"
        _Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text3_2.Size = New System.Drawing.Size(241, 26)
        _Text3_2.TabIndex = 0
        _Text3_2.Text = "Text3"
        _Text4_2.AcceptsReturn = True
        _Text4_2.BackColor = System.Drawing.SystemColors.Window
        _Text4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Text4.SetIndex(_Text4_2, CType(2, Short))
        _Text4_2.Location = New System.Drawing.Point(64, 44)
        _Text4_2.MaxLength = 0
        _Text4_2.Name = "_Text4_2"
        _Text4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text4_2.Size = New System.Drawing.Size(129, 26)
        _Text4_2.TabIndex = 1
        _Text4_2.Text = "Text4"
        _Text4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Text5_2.AcceptsReturn = True
        _Text5_2.BackColor = System.Drawing.SystemColors.Window
        _Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _Text5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Text5.SetIndex(_Text5_2, CType(2, Short))
        _Text5_2.Location = New System.Drawing.Point(64, 84)
        _Text5_2.MaxLength = 0
        _Text5_2.Name = "_Text5_2"
        _Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Text5_2.Size = New System.Drawing.Size(129, 26)
        _Text5_2.TabIndex = 3
        _Text5_2.Text = "Text5"
        _Text5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        _Combo1_2.BackColor = System.Drawing.SystemColors.Window
        _Combo1_2.Cursor = System.Windows.Forms.Cursors.Default
        _Combo1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Combo1.SetIndex(_Combo1_2, CType(2, Short))
        _Combo1_2.Location = New System.Drawing.Point(328, 44)
        _Combo1_2.Name = "_Combo1_2"
        _Combo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo1_2.Size = New System.Drawing.Size(289, 27)
        _Combo1_2.TabIndex = 2
        _Combo2_2.BackColor = System.Drawing.SystemColors.Window
        _Combo2_2.Cursor = System.Windows.Forms.Cursors.Default
        _Combo2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Combo2.SetIndex(_Combo2_2, CType(2, Short))
        _Combo2_2.Location = New System.Drawing.Point(328, 84)
        _Combo2_2.Name = "_Combo2_2"
        _Combo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo2_2.Size = New System.Drawing.Size(289, 27)
        _Combo2_2.TabIndex = 4
        _Combo3_2.BackColor = System.Drawing.SystemColors.Window
        _Combo3_2.Cursor = System.Windows.Forms.Cursors.Default
        _Combo3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Combo3.SetIndex(_Combo3_2, CType(2, Short))
        _Combo3_2.Location = New System.Drawing.Point(72, 140)
        _Combo3_2.Name = "_Combo3_2"
        _Combo3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo3_2.Size = New System.Drawing.Size(193, 27)
        _Combo3_2.TabIndex = 5
        _Label1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_24, CType(24, Short))
        _Label1_24.Location = New System.Drawing.Point(312, 8)
        _Label1_24.Name = "_Label1_24"
        _Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_24.Size = New System.Drawing.Size(305, 21)
        _Label1_24.TabIndex = 121
        _Label1_24.Text = "( a * 変数1 ) / ( b * 変数2 )"
        _Label1_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_23, CType(23, Short))
        _Label1_23.Location = New System.Drawing.Point(24, 44)
        _Label1_23.Name = "_Label1_23"
        _Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_23.Size = New System.Drawing.Size(41, 21)
        _Label1_23.TabIndex = 120
        _Label1_23.Text = "a ="
        _Label1_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_22, CType(22, Short))
        _Label1_22.Location = New System.Drawing.Point(24, 84)
        _Label1_22.Name = "_Label1_22"
        _Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_22.Size = New System.Drawing.Size(41, 21)
        _Label1_22.TabIndex = 119
        _Label1_22.Text = "b ="
        _Label1_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_21, CType(21, Short))
        _Label1_21.Location = New System.Drawing.Point(248, 44)
        _Label1_21.Name = "_Label1_21"
        _Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_21.Size = New System.Drawing.Size(81, 21)
        _Label1_21.TabIndex = 118
        _Label1_21.Text = "変数1 ="
        _Label1_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_20, CType(20, Short))
        _Label1_20.Location = New System.Drawing.Point(248, 84)
        _Label1_20.Name = "_Label1_20"
        _Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_20.Size = New System.Drawing.Size(81, 21)
        _Label1_20.TabIndex = 117
        _Label1_20.Text = "変数2 ="
        _Label1_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_19, CType(19, Short))
        _Label1_19.Location = New System.Drawing.Point(24, 140)
        _Label1_19.Name = "_Label1_19"
        _Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_19.Size = New System.Drawing.Size(49, 21)
        _Label1_19.TabIndex = 116
        _Label1_19.Text = "精度"
        _Label1_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Frame9.Controls.Add(_Check1_0)
        Frame9.Controls.Add(_Check1_1)
        Frame9.Controls.Add(_Check1_2)
        Frame9.Cursor = System.Windows.Forms.Cursors.Default
        Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Frame9.Location = New System.Drawing.Point(576, 68)
        Frame9.Name = "Frame9"
        Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame9.Size = New System.Drawing.Size(209, 545)
        Frame9.TabIndex = 91
        Frame9.Text = "Frame9"
        _Check1_0.BackColor = System.Drawing.SystemColors.Control
        _Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        _Check1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Check1.SetIndex(_Check1_0, CType(0, Short))
        _Check1_0.Location = New System.Drawing.Point(8, 0)
        _Check1_0.Name = "_Check1_0"
        _Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check1_0.Size = New System.Drawing.Size(177, 29)
        _Check1_0.TabIndex = 0
        _Check1_0.Text = "任意数式１　Opt1"
        _Check1_0.UseVisualStyleBackColor = False
        _Check1_1.BackColor = System.Drawing.SystemColors.Control
        _Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        _Check1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Check1.SetIndex(_Check1_1, CType(1, Short))
        _Check1_1.Location = New System.Drawing.Point(8, 232)
        _Check1_1.Name = "_Check1_1"
        _Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check1_1.Size = New System.Drawing.Size(177, 29)
        _Check1_1.TabIndex = 1
        _Check1_1.Text = "任意数式２　Opt2"
        _Check1_1.UseVisualStyleBackColor = False
        _Check1_2.BackColor = System.Drawing.SystemColors.Control
        _Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        _Check1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Check1.SetIndex(_Check1_2, CType(2, Short))
        _Check1_2.Location = New System.Drawing.Point(8, 464)
        _Check1_2.Name = "_Check1_2"
        _Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check1_2.Size = New System.Drawing.Size(177, 29)
        _Check1_2.TabIndex = 2
        _Check1_2.Text = "任意数式３　Opt3"
        _Check1_2.UseVisualStyleBackColor = False
        _SSTab1_TabPage4.Controls.Add(_Label2_25)
        _SSTab1_TabPage4.Controls.Add(_Label2_42)
        _SSTab1_TabPage4.Controls.Add(_Label2_43)
        _SSTab1_TabPage4.Controls.Add(Frame5)
        _SSTab1_TabPage4.Controls.Add(Frame6)
        _SSTab1_TabPage4.Location = New System.Drawing.Point(4, 31)
        _SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
        _SSTab1_TabPage4.Size = New System.Drawing.Size(1241, 765)
        _SSTab1_TabPage4.TabIndex = 4
        _SSTab1_TabPage4.Text = "識別設定"
        _Label2_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label2_25.Cursor = System.Windows.Forms.Cursors.Default
        _Label2_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label2_25.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.SetIndex(_Label2_25, CType(25, Short))
        _Label2_25.Location = New System.Drawing.Point(8, 36)
        _Label2_25.Name = "_Label2_25"
        _Label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label2_25.Size = New System.Drawing.Size(121, 21)
        _Label2_25.TabIndex = 71
        _Label2_25.Text = " 識別"
        _Label2_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        _Label2_42.Cursor = System.Windows.Forms.Cursors.Default
        _Label2_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label2_42.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.SetIndex(_Label2_42, CType(42, Short))
        _Label2_42.Location = New System.Drawing.Point(16, 76)
        _Label2_42.Name = "_Label2_42"
        _Label2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label2_42.Size = New System.Drawing.Size(113, 21)
        _Label2_42.TabIndex = 154
        _Label2_42.Text = "通常品"
        _Label2_42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label2_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        _Label2_43.Cursor = System.Windows.Forms.Cursors.Default
        _Label2_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label2_43.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.SetIndex(_Label2_43, CType(43, Short))
        _Label2_43.Location = New System.Drawing.Point(16, 316)
        _Label2_43.Name = "_Label2_43"
        _Label2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label2_43.Size = New System.Drawing.Size(113, 21)
        _Label2_43.TabIndex = 155
        _Label2_43.Text = "特殊品(SP)"
        _Label2_43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame5.Controls.Add(_Check2_0)
        Frame5.Controls.Add(_Frame4_0)
        Frame5.Controls.Add(_Check2_1)
        Frame5.Controls.Add(_Check2_2)
        Frame5.Controls.Add(_Frame4_1)
        Frame5.Controls.Add(_Frame4_2)
        Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Frame5.Location = New System.Drawing.Point(136, 60)
        Frame5.Name = "Frame5"
        Frame5.Padding = New System.Windows.Forms.Padding(0)
        Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame5.Size = New System.Drawing.Size(1097, 233)
        Frame5.TabIndex = 72
        Frame5.TabStop = False
        _Check2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Check2_0.Cursor = System.Windows.Forms.Cursors.Default
        _Check2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Check2.SetIndex(_Check2_0, CType(0, Short))
        _Check2_0.Location = New System.Drawing.Point(8, 12)
        _Check2_0.Name = "_Check2_0"
        _Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check2_0.Size = New System.Drawing.Size(97, 29)
        _Check2_0.TabIndex = 0
        _Check2_0.Text = "条件１"
        _Check2_0.UseVisualStyleBackColor = False
        _Frame4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Frame4_0.Controls.Add(_Combo4_0)
        _Frame4_0.Controls.Add(_vaSpread5_0)
        _Frame4_0.Controls.Add(_Label2_26)
        _Frame4_0.Cursor = System.Windows.Forms.Cursors.Default
        _Frame4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4.SetIndex(_Frame4_0, CType(0, Short))
        _Frame4_0.Location = New System.Drawing.Point(8, 44)
        _Frame4_0.Name = "_Frame4_0"
        _Frame4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Frame4_0.Size = New System.Drawing.Size(353, 177)
        _Frame4_0.TabIndex = 144
        _Combo4_0.BackColor = System.Drawing.SystemColors.Window
        _Combo4_0.Cursor = System.Windows.Forms.Cursors.Default
        _Combo4_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Combo4.SetIndex(_Combo4_0, CType(0, Short))
        _Combo4_0.Location = New System.Drawing.Point(56, 4)
        _Combo4_0.Name = "_Combo4_0"
        _Combo4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo4_0.Size = New System.Drawing.Size(289, 27)
        _Combo4_0.TabIndex = 0
        _vaSpread5_0.AllowUserToAddRows = False
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        _vaSpread5_0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle52.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_0.DefaultCellStyle = DataGridViewCellStyle52
        _vaSpread5_0.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        _vaSpread5_0.EnableHeadersVisualStyles = False
        _vaSpread5_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        _vaSpread5_0.IsOnlyInputNumber = False
        _vaSpread5_0.Location = New System.Drawing.Point(8, 36)
        _vaSpread5_0.MultiSelect = False
        _vaSpread5_0.Name = "_vaSpread5_0"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle53.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_0.RowHeadersDefaultCellStyle = DataGridViewCellStyle53
        _vaSpread5_0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        _vaSpread5_0.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        _vaSpread5_0.Size = New System.Drawing.Size(334, 125)
        _vaSpread5_0.TabIndex = 1
        _Label2_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label2_26.Cursor = System.Windows.Forms.Cursors.Default
        _Label2_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label2_26.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.SetIndex(_Label2_26, CType(26, Short))
        _Label2_26.Location = New System.Drawing.Point(8, 8)
        _Label2_26.Name = "_Label2_26"
        _Label2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label2_26.Size = New System.Drawing.Size(49, 21)
        _Label2_26.TabIndex = 147
        _Label2_26.Text = "項目"
        _Label2_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Check2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Check2_1.Cursor = System.Windows.Forms.Cursors.Default
        _Check2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Check2.SetIndex(_Check2_1, CType(1, Short))
        _Check2_1.Location = New System.Drawing.Point(368, 12)
        _Check2_1.Name = "_Check2_1"
        _Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check2_1.Size = New System.Drawing.Size(97, 29)
        _Check2_1.TabIndex = 1
        _Check2_1.Text = "条件２"
        _Check2_1.UseVisualStyleBackColor = False
        _Check2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Check2_2.Cursor = System.Windows.Forms.Cursors.Default
        _Check2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Check2.SetIndex(_Check2_2, CType(2, Short))
        _Check2_2.Location = New System.Drawing.Point(728, 12)
        _Check2_2.Name = "_Check2_2"
        _Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check2_2.Size = New System.Drawing.Size(97, 29)
        _Check2_2.TabIndex = 2
        _Check2_2.Text = "条件３"
        _Check2_2.UseVisualStyleBackColor = False
        _Frame4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Frame4_1.Controls.Add(_Combo4_1)
        _Frame4_1.Controls.Add(_vaSpread5_1)
        _Frame4_1.Controls.Add(_Label2_0)
        _Frame4_1.Cursor = System.Windows.Forms.Cursors.Default
        _Frame4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4.SetIndex(_Frame4_1, CType(1, Short))
        _Frame4_1.Location = New System.Drawing.Point(368, 44)
        _Frame4_1.Name = "_Frame4_1"
        _Frame4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Frame4_1.Size = New System.Drawing.Size(353, 177)
        _Frame4_1.TabIndex = 138
        _Combo4_1.BackColor = System.Drawing.SystemColors.Window
        _Combo4_1.Cursor = System.Windows.Forms.Cursors.Default
        _Combo4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Combo4.SetIndex(_Combo4_1, CType(1, Short))
        _Combo4_1.Location = New System.Drawing.Point(56, 4)
        _Combo4_1.Name = "_Combo4_1"
        _Combo4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo4_1.Size = New System.Drawing.Size(289, 27)
        _Combo4_1.TabIndex = 0
        _vaSpread5_1.AllowUserToAddRows = False
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        _vaSpread5_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle55.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_1.DefaultCellStyle = DataGridViewCellStyle55
        _vaSpread5_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        _vaSpread5_1.EnableHeadersVisualStyles = False
        _vaSpread5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        _vaSpread5_1.IsOnlyInputNumber = False
        _vaSpread5_1.Location = New System.Drawing.Point(8, 36)
        _vaSpread5_1.MultiSelect = False
        _vaSpread5_1.Name = "_vaSpread5_1"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle56.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_1.RowHeadersDefaultCellStyle = DataGridViewCellStyle56
        _vaSpread5_1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        _vaSpread5_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        _vaSpread5_1.Size = New System.Drawing.Size(334, 125)
        _vaSpread5_1.TabIndex = 1
        _Label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.SetIndex(_Label2_0, CType(0, Short))
        _Label2_0.Location = New System.Drawing.Point(8, 8)
        _Label2_0.Name = "_Label2_0"
        _Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label2_0.Size = New System.Drawing.Size(49, 21)
        _Label2_0.TabIndex = 141
        _Label2_0.Text = "項目"
        _Label2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Frame4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Frame4_2.Controls.Add(_Combo4_2)
        _Frame4_2.Controls.Add(_vaSpread5_2)
        _Frame4_2.Controls.Add(_Label2_27)
        _Frame4_2.Cursor = System.Windows.Forms.Cursors.Default
        _Frame4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4.SetIndex(_Frame4_2, CType(2, Short))
        _Frame4_2.Location = New System.Drawing.Point(728, 44)
        _Frame4_2.Name = "_Frame4_2"
        _Frame4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Frame4_2.Size = New System.Drawing.Size(353, 177)
        _Frame4_2.TabIndex = 134
        _Combo4_2.BackColor = System.Drawing.SystemColors.Window
        _Combo4_2.Cursor = System.Windows.Forms.Cursors.Default
        _Combo4_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _Combo4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Combo4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Combo4.SetIndex(_Combo4_2, CType(2, Short))
        _Combo4_2.Location = New System.Drawing.Point(56, 4)
        _Combo4_2.Name = "_Combo4_2"
        _Combo4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Combo4_2.Size = New System.Drawing.Size(289, 27)
        _Combo4_2.TabIndex = 0
        _vaSpread5_2.AllowUserToAddRows = False
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle57.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle57
        _vaSpread5_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle58.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_2.DefaultCellStyle = DataGridViewCellStyle58
        _vaSpread5_2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        _vaSpread5_2.EnableHeadersVisualStyles = False
        _vaSpread5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        _vaSpread5_2.IsOnlyInputNumber = False
        _vaSpread5_2.Location = New System.Drawing.Point(8, 36)
        _vaSpread5_2.MultiSelect = False
        _vaSpread5_2.Name = "_vaSpread5_2"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle59.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        _vaSpread5_2.RowHeadersDefaultCellStyle = DataGridViewCellStyle59
        _vaSpread5_2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        _vaSpread5_2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        _vaSpread5_2.Size = New System.Drawing.Size(334, 125)
        _vaSpread5_2.TabIndex = 1
        _Label2_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        _Label2_27.Cursor = System.Windows.Forms.Cursors.Default
        _Label2_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Label2_27.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.SetIndex(_Label2_27, CType(27, Short))
        _Label2_27.Location = New System.Drawing.Point(8, 8)
        _Label2_27.Name = "_Label2_27"
        _Label2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label2_27.Size = New System.Drawing.Size(49, 21)
        _Label2_27.TabIndex = 137
        _Label2_27.Text = "項目"
        _Label2_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame6.Controls.Add(_Check2_3)
        Frame6.Controls.Add(_Frame4_3)
        Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Frame6.Location = New System.Drawing.Point(136, 296)
        Frame6.Name = "Frame6"
        Frame6.Padding = New System.Windows.Forms.Padding(0)
        Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame6.Size = New System.Drawing.Size(369, 465)
        Frame6.TabIndex = 73
        Frame6.TabStop = False
        _Check2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        _Check2_3.Cursor = System.Windows.Forms.Cursors.Default
        _Check2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Check2.SetIndex(_Check2_3, CType(3, Short))
        _Check2_3.Location = New System.Drawing.Point(8, 12)
        _Check2_3.Name = "_Check2_3"
        _Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Check2_3.Size = New System.Drawing.Size(97, 29)
        _Check2_3.TabIndex = 0

    End Sub
#End Region
End Class
