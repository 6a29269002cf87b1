Partial Friend Class frmConditionDetail
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Me._Label2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_32.Size = New System.Drawing.Size(357, 44)
		Me._Label2_32.TabIndex = 94
		Me._Label2_32.Text = " @定義便覧の説明文をダブルクリックすると、" & ChrW(13) & ChrW(10) & " ＠定義がクリップボードに格納されます。"
		Me._Label2_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label2_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_33, CType(33, Short))
		Me._Label2_33.Location = New System.Drawing.Point(248, 608)
		Me._Label2_33.Name = "_Label2_33"
		Me._Label2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_33.Size = New System.Drawing.Size(388, 43)
		Me._Label2_33.TabIndex = 95
		Me._Label2_33.Text = " 各パターン設定の入力個所で Ctrl+V を押すと、" & ChrW(13) & ChrW(10) & " クリップボードの取込みを行う事が出来ます。"
		Me._Label2_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label2_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_41, CType(41, Short))
		Me._Label2_41.Location = New System.Drawing.Point(24, 136)
		Me._Label2_41.Name = "_Label2_41"
		Me._Label2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_41.Size = New System.Drawing.Size(393, 21)
		Me._Label2_41.TabIndex = 132
		Me._Label2_41.Text = "通常品印字設定"
		Me._Label2_41.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label2_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_44, CType(44, Short))
		Me._Label2_44.Location = New System.Drawing.Point(432, 136)
		Me._Label2_44.Name = "_Label2_44"
		Me._Label2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_44.Size = New System.Drawing.Size(393, 21)
		Me._Label2_44.TabIndex = 133
		Me._Label2_44.Text = "特殊品（ＳＰ及びＥＣ）印字設定"
		Me._Label2_44.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(840, 512)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(393, 25)
		Me._Label3_13.TabIndex = 184
		Me._Label3_13.Text = "  @CSID  識別 3 ＥＣ識別記号"
		Me._Label3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(840, 536)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(393, 25)
		Me._Label3_14.TabIndex = 189
		Me._Label3_14.Text = "  @ECNO  識別 3 ＥＣ識別クラスNo."
		Me._Label3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
		Me._Label3_15.Location = New System.Drawing.Point(840, 560)
		Me._Label3_15.Name = "_Label3_15"
		Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_15.Size = New System.Drawing.Size(393, 25)
		Me._Label3_15.TabIndex = 192
		Me._Label3_15.Text = "  @WLVL  ワットロス Px 値"
		Me._Frame2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame2_0.Controls.Add(Me._Text2_3)
		Me._Frame2_0.Controls.Add(Me._Text2_2)
		Me._Frame2_0.Controls.Add(Me._Text2_1)
		Me._Frame2_0.Controls.Add(Me._Text2_0)
		Me._Frame2_0.Controls.Add(Me._Label2_45)
		Me._Frame2_0.Controls.Add(Me._Label2_14)
		Me._Frame2_0.Controls.Add(Me._Label2_17)
		Me._Frame2_0.Controls.Add(Me._Label2_16)
		Me._Frame2_0.Controls.Add(Me._Label2_15)
		Me._Frame2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.SetIndex(Me._Frame2_0, CType(0, Short))
		Me._Frame2_0.Location = New System.Drawing.Point(24, 176)
		Me._Frame2_0.Name = "_Frame2_0"
		Me._Frame2_0.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame2_0.Size = New System.Drawing.Size(393, 197)
		Me._Frame2_0.TabIndex = 4
		Me._Frame2_0.TabStop = False
		Me._Text2_3.AcceptsReturn = True
		Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
		Me._Text2_3.Location = New System.Drawing.Point(280, 156)
		Me._Text2_3.MaxLength = 0
		Me._Text2_3.Name = "_Text2_3"
		Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_3.Size = New System.Drawing.Size(73, 27)
		Me._Text2_3.TabIndex = 21
		Me._Text2_3.Text = "1234"
		Me._Text2_2.AcceptsReturn = True
		Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
		Me._Text2_2.Location = New System.Drawing.Point(112, 116)
		Me._Text2_2.MaxLength = 0
		Me._Text2_2.Name = "_Text2_2"
		Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_2.Size = New System.Drawing.Size(241, 27)
		Me._Text2_2.TabIndex = 19
		Me._Text2_2.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_1.AcceptsReturn = True
		Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
		Me._Text2_1.Location = New System.Drawing.Point(112, 80)
		Me._Text2_1.MaxLength = 0
		Me._Text2_1.Name = "_Text2_1"
		Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_1.Size = New System.Drawing.Size(241, 27)
		Me._Text2_1.TabIndex = 17
		Me._Text2_1.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_0.AcceptsReturn = True
		Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
		Me._Text2_0.Location = New System.Drawing.Point(112, 44)
		Me._Text2_0.MaxLength = 0
		Me._Text2_0.Name = "_Text2_0"
		Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_0.Size = New System.Drawing.Size(241, 27)
		Me._Text2_0.TabIndex = 15
		Me._Text2_0.Text = "12345678901234567890"
		Me._Label2_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_45, CType(45, Short))
		Me._Label2_45.Location = New System.Drawing.Point(32, 156)
		Me._Label2_45.Name = "_Label2_45"
		Me._Label2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_45.Size = New System.Drawing.Size(241, 21)
		Me._Label2_45.TabIndex = 156
		Me._Label2_45.Text = " 印字開始 ﾃﾞｨﾚｲ ｽﾄﾛｰｸ"
		Me._Label2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_14, CType(14, Short))
		Me._Label2_14.Location = New System.Drawing.Point(0, 0)
		Me._Label2_14.Name = "_Label2_14"
		Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_14.Size = New System.Drawing.Size(265, 21)
		Me._Label2_14.TabIndex = 14
		Me._Label2_14.Text = " 表面（初期）印字パターン"
		Me._Label2_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_17, CType(17, Short))
		Me._Label2_17.Location = New System.Drawing.Point(32, 116)
		Me._Label2_17.Name = "_Label2_17"
		Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_17.Size = New System.Drawing.Size(73, 21)
		Me._Label2_17.TabIndex = 10
		Me._Label2_17.Text = " ３行目"
		Me._Label2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_16, CType(16, Short))
		Me._Label2_16.Location = New System.Drawing.Point(32, 80)
		Me._Label2_16.Name = "_Label2_16"
		Me._Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_16.Size = New System.Drawing.Size(73, 21)
		Me._Label2_16.TabIndex = 8
		Me._Label2_16.Text = " ２行目"
		Me._Label2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_15, CType(15, Short))
		Me._Label2_15.Location = New System.Drawing.Point(32, 44)
		Me._Label2_15.Name = "_Label2_15"
		Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_15.Size = New System.Drawing.Size(73, 21)
		Me._Label2_15.TabIndex = 6
		Me._Label2_15.Text = " １行目"
		Me._Frame2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame2_1.Controls.Add(Me._Text2_7)
		Me._Frame2_1.Controls.Add(Me._Text2_6)
		Me._Frame2_1.Controls.Add(Me._Text2_4)
		Me._Frame2_1.Controls.Add(Me._Text2_5)
		Me._Frame2_1.Controls.Add(Me._Label2_46)
		Me._Frame2_1.Controls.Add(Me._Label2_21)
		Me._Frame2_1.Controls.Add(Me._Label2_20)
		Me._Frame2_1.Controls.Add(Me._Label2_19)
		Me._Frame2_1.Controls.Add(Me._Label2_18)
		Me._Frame2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.SetIndex(Me._Frame2_1, CType(1, Short))
		Me._Frame2_1.Location = New System.Drawing.Point(24, 388)
		Me._Frame2_1.Name = "_Frame2_1"
		Me._Frame2_1.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame2_1.Size = New System.Drawing.Size(393, 197)
		Me._Frame2_1.TabIndex = 16
		Me._Frame2_1.TabStop = False
		Me._Text2_7.AcceptsReturn = True
		Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
		Me._Text2_7.Location = New System.Drawing.Point(280, 152)
		Me._Text2_7.MaxLength = 0
		Me._Text2_7.Name = "_Text2_7"
		Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_7.Size = New System.Drawing.Size(73, 27)
		Me._Text2_7.TabIndex = 27
		Me._Text2_7.Text = "1234"
		Me._Text2_6.AcceptsReturn = True
		Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
		Me._Text2_6.Location = New System.Drawing.Point(112, 116)
		Me._Text2_6.MaxLength = 0
		Me._Text2_6.Name = "_Text2_6"
		Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_6.Size = New System.Drawing.Size(241, 27)
		Me._Text2_6.TabIndex = 26
		Me._Text2_6.Text = "12345678901234567890"
		Me._Text2_4.AcceptsReturn = True
		Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
		Me._Text2_4.Location = New System.Drawing.Point(112, 44)
		Me._Text2_4.MaxLength = 0
		Me._Text2_4.Name = "_Text2_4"
		Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_4.Size = New System.Drawing.Size(241, 27)
		Me._Text2_4.TabIndex = 23
		Me._Text2_4.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_5.AcceptsReturn = True
		Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
		Me._Text2_5.Location = New System.Drawing.Point(112, 80)
		Me._Text2_5.MaxLength = 0
		Me._Text2_5.Name = "_Text2_5"
		Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_5.Size = New System.Drawing.Size(241, 27)
		Me._Text2_5.TabIndex = 25
		Me._Text2_5.Text = "abcdefghijABCDEFGHIJ"
		Me._Label2_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_46.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_46, CType(46, Short))
		Me._Label2_46.Location = New System.Drawing.Point(32, 156)
		Me._Label2_46.Name = "_Label2_46"
		Me._Label2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_46.Size = New System.Drawing.Size(241, 21)
		Me._Label2_46.TabIndex = 157
		Me._Label2_46.Text = " 印字開始 ﾃﾞｨﾚｲ ｽﾄﾛｰｸ"
		Me._Label2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_21, CType(21, Short))
		Me._Label2_21.Location = New System.Drawing.Point(32, 44)
		Me._Label2_21.Name = "_Label2_21"
		Me._Label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_21.Size = New System.Drawing.Size(73, 21)
		Me._Label2_21.TabIndex = 24
		Me._Label2_21.Text = " １行目"
		Me._Label2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_20, CType(20, Short))
		Me._Label2_20.Location = New System.Drawing.Point(32, 80)
		Me._Label2_20.Name = "_Label2_20"
		Me._Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_20.Size = New System.Drawing.Size(73, 21)
		Me._Label2_20.TabIndex = 22
		Me._Label2_20.Text = " ２行目"
		Me._Label2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_19, CType(19, Short))
		Me._Label2_19.Location = New System.Drawing.Point(32, 116)
		Me._Label2_19.Name = "_Label2_19"
		Me._Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_19.Size = New System.Drawing.Size(73, 21)
		Me._Label2_19.TabIndex = 20
		Me._Label2_19.Text = " ３行目"
		Me._Label2_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label2_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_18, CType(18, Short))
		Me._Label2_18.Location = New System.Drawing.Point(0, 0)
		Me._Label2_18.Name = "_Label2_18"
		Me._Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_18.Size = New System.Drawing.Size(265, 21)
		Me._Label2_18.TabIndex = 18
		Me._Label2_18.Text = " 裏面（後期）印字パターン"
		Me._Frame2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Frame2_2.Controls.Add(Me._Text2_11)
		Me._Frame2_2.Controls.Add(Me._Text2_10)
		Me._Frame2_2.Controls.Add(Me._Text2_9)
		Me._Frame2_2.Controls.Add(Me._Text2_8)
		Me._Frame2_2.Controls.Add(Me._Label2_47)
		Me._Frame2_2.Controls.Add(Me._Label2_31)
		Me._Frame2_2.Controls.Add(Me._Label2_30)
		Me._Frame2_2.Controls.Add(Me._Label2_29)
		Me._Frame2_2.Controls.Add(Me._Label2_28)
		Me._Frame2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.SetIndex(Me._Frame2_2, CType(2, Short))
		Me._Frame2_2.Location = New System.Drawing.Point(432, 176)
		Me._Frame2_2.Name = "_Frame2_2"
		Me._Frame2_2.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame2_2.Size = New System.Drawing.Size(393, 201)
		Me._Frame2_2.TabIndex = 122
		Me._Frame2_2.TabStop = False
		Me._Text2_11.AcceptsReturn = True
		Me._Text2_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_11, CType(11, Short))
		Me._Text2_11.Location = New System.Drawing.Point(280, 156)
		Me._Text2_11.MaxLength = 0
		Me._Text2_11.Name = "_Text2_11"
		Me._Text2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_11.Size = New System.Drawing.Size(73, 27)
		Me._Text2_11.TabIndex = 35
		Me._Text2_11.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_10.AcceptsReturn = True
		Me._Text2_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_10, CType(10, Short))
		Me._Text2_10.Location = New System.Drawing.Point(112, 116)
		Me._Text2_10.MaxLength = 0
		Me._Text2_10.Name = "_Text2_10"
		Me._Text2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_10.Size = New System.Drawing.Size(241, 27)
		Me._Text2_10.TabIndex = 33
		Me._Text2_10.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_9.AcceptsReturn = True
		Me._Text2_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_9, CType(9, Short))
		Me._Text2_9.Location = New System.Drawing.Point(112, 80)
		Me._Text2_9.MaxLength = 0
		Me._Text2_9.Name = "_Text2_9"
		Me._Text2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_9.Size = New System.Drawing.Size(241, 27)
		Me._Text2_9.TabIndex = 31
		Me._Text2_9.Text = "12345678901234567890"
		Me._Text2_8.AcceptsReturn = True
		Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
		Me._Text2_8.Location = New System.Drawing.Point(112, 44)
		Me._Text2_8.MaxLength = 0
		Me._Text2_8.Name = "_Text2_8"
		Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_8.Size = New System.Drawing.Size(241, 27)
		Me._Text2_8.TabIndex = 29
		Me._Text2_8.Text = "abcdefghijABCDEFGHIJ"
		Me._Label2_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_47.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_47, CType(47, Short))
		Me._Label2_47.Location = New System.Drawing.Point(32, 156)
		Me._Label2_47.Name = "_Label2_47"
		Me._Label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_47.Size = New System.Drawing.Size(241, 21)
		Me._Label2_47.TabIndex = 158
		Me._Label2_47.Text = " 印字開始 ﾃﾞｨﾚｲ ｽﾄﾛｰｸ"
		Me._Label2_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_31, CType(31, Short))
		Me._Label2_31.Location = New System.Drawing.Point(32, 44)
		Me._Label2_31.Name = "_Label2_31"
		Me._Label2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_31.Size = New System.Drawing.Size(73, 21)
		Me._Label2_31.TabIndex = 126
		Me._Label2_31.Text = " １行目"
		Me._Label2_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_30, CType(30, Short))
		Me._Label2_30.Location = New System.Drawing.Point(32, 80)
		Me._Label2_30.Name = "_Label2_30"
		Me._Label2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_30.Size = New System.Drawing.Size(73, 21)
		Me._Label2_30.TabIndex = 125
		Me._Label2_30.Text = " ２行目"
		Me._Label2_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_29, CType(29, Short))
		Me._Label2_29.Location = New System.Drawing.Point(32, 116)
		Me._Label2_29.Name = "_Label2_29"
		Me._Label2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_29.Size = New System.Drawing.Size(73, 21)
		Me._Label2_29.TabIndex = 124
		Me._Label2_29.Text = " ３行目"
		Me._Label2_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label2_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_28, CType(28, Short))
		Me._Label2_28.Location = New System.Drawing.Point(0, 0)
		Me._Label2_28.Name = "_Label2_28"
		Me._Label2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_28.Size = New System.Drawing.Size(265, 21)
		Me._Label2_28.TabIndex = 123
		Me._Label2_28.Text = " 表面（初期）印字パターン"
		Me._Frame2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame2_3.Controls.Add(Me._Text2_15)
		Me._Frame2_3.Controls.Add(Me._Text2_14)
		Me._Frame2_3.Controls.Add(Me._Text2_13)
		Me._Frame2_3.Controls.Add(Me._Text2_12)
		Me._Frame2_3.Controls.Add(Me._Label2_48)
		Me._Frame2_3.Controls.Add(Me._Label2_37)
		Me._Frame2_3.Controls.Add(Me._Label2_36)
		Me._Frame2_3.Controls.Add(Me._Label2_35)
		Me._Frame2_3.Controls.Add(Me._Label2_34)
		Me._Frame2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.SetIndex(Me._Frame2_3, CType(3, Short))
		Me._Frame2_3.Location = New System.Drawing.Point(432, 388)
		Me._Frame2_3.Name = "_Frame2_3"
		Me._Frame2_3.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame2_3.Size = New System.Drawing.Size(393, 197)
		Me._Frame2_3.TabIndex = 127
		Me._Frame2_3.TabStop = False
		Me._Text2_15.AcceptsReturn = True
		Me._Text2_15.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_15, CType(15, Short))
		Me._Text2_15.Location = New System.Drawing.Point(280, 156)
		Me._Text2_15.MaxLength = 0
		Me._Text2_15.Name = "_Text2_15"
		Me._Text2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_15.Size = New System.Drawing.Size(73, 27)
		Me._Text2_15.TabIndex = 43
		Me._Text2_15.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_14.AcceptsReturn = True
		Me._Text2_14.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_14, CType(14, Short))
		Me._Text2_14.Location = New System.Drawing.Point(112, 116)
		Me._Text2_14.MaxLength = 0
		Me._Text2_14.Name = "_Text2_14"
		Me._Text2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_14.Size = New System.Drawing.Size(241, 27)
		Me._Text2_14.TabIndex = 41
		Me._Text2_14.Text = "abcdefghijABCDEFGHIJ"
		Me._Text2_13.AcceptsReturn = True
		Me._Text2_13.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_13, CType(13, Short))
		Me._Text2_13.Location = New System.Drawing.Point(112, 80)
		Me._Text2_13.MaxLength = 0
		Me._Text2_13.Name = "_Text2_13"
		Me._Text2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_13.Size = New System.Drawing.Size(241, 27)
		Me._Text2_13.TabIndex = 39
		Me._Text2_13.Text = "12345678901234567890"
		Me._Text2_12.AcceptsReturn = True
		Me._Text2_12.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text2_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_12, CType(12, Short))
		Me._Text2_12.Location = New System.Drawing.Point(112, 44)
		Me._Text2_12.MaxLength = 0
		Me._Text2_12.Name = "_Text2_12"
		Me._Text2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_12.Size = New System.Drawing.Size(241, 27)
		Me._Text2_12.TabIndex = 37
		Me._Text2_12.Text = "abcdefghijABCDEFGHIJ"
		Me._Label2_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_48.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_48, CType(48, Short))
		Me._Label2_48.Location = New System.Drawing.Point(32, 156)
		Me._Label2_48.Name = "_Label2_48"
		Me._Label2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_48.Size = New System.Drawing.Size(241, 21)
		Me._Label2_48.TabIndex = 159
		Me._Label2_48.Text = " 印字開始 ﾃﾞｨﾚｲ ｽﾄﾛｰｸ"
		Me._Label2_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label2_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_37, CType(37, Short))
		Me._Label2_37.Location = New System.Drawing.Point(0, 0)
		Me._Label2_37.Name = "_Label2_37"
		Me._Label2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_37.Size = New System.Drawing.Size(265, 21)
		Me._Label2_37.TabIndex = 131
		Me._Label2_37.Text = " 裏面（後期）印字パターン"
		Me._Label2_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_36, CType(36, Short))
		Me._Label2_36.Location = New System.Drawing.Point(32, 116)
		Me._Label2_36.Name = "_Label2_36"
		Me._Label2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_36.Size = New System.Drawing.Size(73, 21)
		Me._Label2_36.TabIndex = 130
		Me._Label2_36.Text = " ３行目"
		Me._Label2_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_35, CType(35, Short))
		Me._Label2_35.Location = New System.Drawing.Point(32, 80)
		Me._Label2_35.Name = "_Label2_35"
		Me._Label2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_35.Size = New System.Drawing.Size(73, 21)
		Me._Label2_35.TabIndex = 129
		Me._Label2_35.Text = " ２行目"
		Me._Label2_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_34, CType(34, Short))
		Me._Label2_34.Location = New System.Drawing.Point(32, 44)
		Me._Label2_34.Name = "_Label2_34"
		Me._Label2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_34.Size = New System.Drawing.Size(73, 21)
		Me._Label2_34.TabIndex = 128
		Me._Label2_34.Text = " １行目"
		Me._SSTab1_TabPage3.Controls.Add(Me._Label2_23)
		Me._SSTab1_TabPage3.Controls.Add(Me._Label2_24)
		Me._SSTab1_TabPage3.Controls.Add(Me.vaSpread4)
		Me._SSTab1_TabPage3.Controls.Add(Me._Frame3_0)
		Me._SSTab1_TabPage3.Controls.Add(Me._Frame3_1)
		Me._SSTab1_TabPage3.Controls.Add(Me._Frame3_2)
		Me._SSTab1_TabPage3.Controls.Add(Me.Frame9)
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 31)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(1241, 765)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "判定設定"
		Me._Label2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_23, CType(23, Short))
		Me._Label2_23.Location = New System.Drawing.Point(16, 40)
		Me._Label2_23.Name = "_Label2_23"
		Me._Label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_23.Size = New System.Drawing.Size(153, 21)
		Me._Label2_23.TabIndex = 61
		Me._Label2_23.Text = " 判定"
		Me._Label2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label2_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_24, CType(24, Short))
		Me._Label2_24.Location = New System.Drawing.Point(576, 40)
		Me._Label2_24.Name = "_Label2_24"
		Me._Label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_24.Size = New System.Drawing.Size(153, 21)
		Me._Label2_24.TabIndex = 70
		Me._Label2_24.Text = " 任意数式"
		Me.vaSpread4.AllowUserToAddRows = False
		DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
		DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.vaSpread4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
		Me.vaSpread4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
		DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.vaSpread4.DefaultCellStyle = DataGridViewCellStyle2
		Me.vaSpread4.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
		Me.vaSpread4.EnableHeadersVisualStyles = False
		Me.vaSpread4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
		Me.vaSpread4.IsOnlyInputNumber = False
		Me.vaSpread4.Location = New System.Drawing.Point(16, 64)
		Me.vaSpread4.MultiSelect = False
		Me.vaSpread4.Name = "vaSpread4"
		DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGray
		DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
		DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.vaSpread4.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
		Me.vaSpread4.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
		Me.vaSpread4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.vaSpread4.Size = New System.Drawing.Size(546, 206)
		Me.vaSpread4.TabIndex = 49
		Me._Frame3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Frame3_0.Controls.Add(Me._Check4_0)
		Me._Frame3_0.Controls.Add(Me._Check3_0)
		Me._Frame3_0.Controls.Add(Me._Text7_0)
		Me._Frame3_0.Controls.Add(Me._Text6_0)
		Me._Frame3_0.Controls.Add(Me._Combo3_0)
		Me._Frame3_0.Controls.Add(Me._Combo2_0)
		Me._Frame3_0.Controls.Add(Me._Combo1_0)
		Me._Frame3_0.Controls.Add(Me._Text5_0)
		Me._Frame3_0.Controls.Add(Me._Text4_0)
		Me._Frame3_0.Controls.Add(Me._Text3_0)
		Me._Frame3_0.Controls.Add(Me._Label1_6)
		Me._Frame3_0.Controls.Add(Me._Label1_5)
		Me._Frame3_0.Controls.Add(Me._Label1_4)
		Me._Frame3_0.Controls.Add(Me._Label1_3)
		Me._Frame3_0.Controls.Add(Me._Label1_2)
		Me._Frame3_0.Controls.Add(Me._Label1_1)
		Me._Frame3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Frame3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.SetIndex(Me._Frame3_0, CType(0, Short))
		Me._Frame3_0.Location = New System.Drawing.Point(600, 96)
		Me._Frame3_0.Name = "_Frame3_0"
		Me._Frame3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame3_0.Size = New System.Drawing.Size(625, 193)
		Me._Frame3_0.TabIndex = 62
		Me._Check4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_0, CType(0, Short))
		Me._Check4_0.Location = New System.Drawing.Point(328, 124)
		Me._Check4_0.Name = "_Check4_0"
		Me._Check4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_0.Size = New System.Drawing.Size(97, 25)
		Me._Check4_0.TabIndex = 6
		Me._Check4_0.Text = "上限値"
		Me._Check4_0.UseVisualStyleBackColor = False
		Me._Check3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Check3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.SetIndex(Me._Check3_0, CType(0, Short))
		Me._Check3_0.Location = New System.Drawing.Point(328, 156)
		Me._Check3_0.Name = "_Check3_0"
		Me._Check3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check3_0.Size = New System.Drawing.Size(97, 25)
		Me._Check3_0.TabIndex = 8
		Me._Check3_0.Text = "下限値"
		Me._Check3_0.UseVisualStyleBackColor = False
		Me._Text7_0.AcceptsReturn = True
		Me._Text7_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text7_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text7_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_0, CType(0, Short))
		Me._Text7_0.Location = New System.Drawing.Point(424, 124)
		Me._Text7_0.MaxLength = 0
		Me._Text7_0.Name = "_Text7_0"
		Me._Text7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_0.Size = New System.Drawing.Size(113, 26)
		Me._Text7_0.TabIndex = 7
		Me._Text7_0.Text = "Text7"
		Me._Text7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Text6_0.AcceptsReturn = True
		Me._Text6_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text6_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_0, CType(0, Short))
		Me._Text6_0.Location = New System.Drawing.Point(424, 156)
		Me._Text6_0.MaxLength = 0
		Me._Text6_0.Name = "_Text6_0"
		Me._Text6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_0.Size = New System.Drawing.Size(113, 26)
		Me._Text6_0.TabIndex = 9
		Me._Text6_0.Text = "Text6"
		Me._Text6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Combo3_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_0, CType(0, Short))
		Me._Combo3_0.Location = New System.Drawing.Point(72, 140)
		Me._Combo3_0.Name = "_Combo3_0"
		Me._Combo3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_0.Size = New System.Drawing.Size(193, 27)
		Me._Combo3_0.TabIndex = 5
		Me._Combo2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_0, CType(0, Short))
		Me._Combo2_0.Location = New System.Drawing.Point(328, 84)
		Me._Combo2_0.Name = "_Combo2_0"
		Me._Combo2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_0.Size = New System.Drawing.Size(289, 27)
		Me._Combo2_0.TabIndex = 4
		Me._Combo1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Combo1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_0, CType(0, Short))
		Me._Combo1_0.Location = New System.Drawing.Point(328, 44)
		Me._Combo1_0.Name = "_Combo1_0"
		Me._Combo1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_0.Size = New System.Drawing.Size(289, 27)
		Me._Combo1_0.TabIndex = 2
		Me._Text5_0.AcceptsReturn = True
		Me._Text5_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_0, CType(0, Short))
		Me._Text5_0.Location = New System.Drawing.Point(64, 84)
		Me._Text5_0.MaxLength = 0
		Me._Text5_0.Name = "_Text5_0"
		Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_0.Size = New System.Drawing.Size(129, 26)
		Me._Text5_0.TabIndex = 3
		Me._Text5_0.Text = "Text5"
		Me._Text5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Text4_0.AcceptsReturn = True
		Me._Text4_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text4_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.SetIndex(Me._Text4_0, CType(0, Short))
		Me._Text4_0.Location = New System.Drawing.Point(64, 44)
		Me._Text4_0.MaxLength = 0
		Me._Text4_0.Name = "_Text4_0"
		Me._Text4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text4_0.Size = New System.Drawing.Size(129, 26)
		Me._Text4_0.TabIndex = 1
		Me._Text4_0.Text = "Text4"
		Me._Text4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Text3_0.AcceptsReturn = True
		Me._Text3_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_0, CType(0, Short))
		Me._Text3_0.Location = New System.Drawing.Point(24, 4)
		Me._Text3_0.MaxLength = 0
		Me._Text3_0.Name = "_Text3_0"
		Me._Text3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_0.Size = New System.Drawing.Size(241, 26)
		Me._Text3_0.TabIndex = 0
		Me._Text3_0.Text = "Text3"
		Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(24, 140)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(49, 21)
		Me._Label1_6.TabIndex = 69
		Me._Label1_6.Text = "精度"
		Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(248, 84)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(81, 21)
		Me._Label1_5.TabIndex = 68
		Me._Label1_5.Text = "変数2 ="
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(248, 44)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(81, 21)
		Me._Label1_4.TabIndex = 66
		Me._Label1_4.Text = "変数1 ="
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(24, 84)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(41, 21)
		Me._Label1_3.TabIndex = 65
		Me._Label1_3.Text = "b ="
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(24, 44)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(41, 21)
		Me._Label1_2.TabIndex = 64
		Me._Label1_2.Text = "a ="
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(312, 8)

	End Sub
#End Region 
End Class
