Partial Class frmConditionDetail
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me._Check2_3.Text = "条件１"
        Me._Check2_3.UseVisualStyleBackColor = False
        Me._Frame4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Frame4_3.Controls.Add(Me._Combo4_3)
        Me._Frame4_3.Controls.Add(Me._vaSpread5_3)
        Me._Frame4_3.Controls.Add(Me._Label2_40)
        Me._Frame4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Frame4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_3, CType(3, Short))
        Me._Frame4_3.Location = New System.Drawing.Point(8, 44)
        Me._Frame4_3.Name = "_Frame4_3"
        Me._Frame4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame4_3.Size = New System.Drawing.Size(353, 416)
        Me._Frame4_3.TabIndex = 149
        '
        '_Combo4_3
        '
        Me._Combo4_3.BackColor = System.Drawing.SystemColors.Window
        Me._Combo4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo4_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.SetIndex(Me._Combo4_3, CType(3, Short))
        Me._Combo4_3.Location = New System.Drawing.Point(56, 4)
        Me._Combo4_3.Name = "_Combo4_3"
        Me._Combo4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo4_3.Size = New System.Drawing.Size(289, 27)
        Me._Combo4_3.TabIndex = 0
        '
        '_vaSpread5_3
        '
        Me._vaSpread5_3.AllowUserToAddRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me._vaSpread5_3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me._vaSpread5_3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me._vaSpread5_3.DefaultCellStyle = DataGridViewCellStyle2
        Me._vaSpread5_3.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me._vaSpread5_3.EnableHeadersVisualStyles = False
        Me._vaSpread5_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me._vaSpread5_3.IsOnlyInputNumber = False
        Me._vaSpread5_3.Location = New System.Drawing.Point(8, 36)
        Me._vaSpread5_3.MultiSelect = False
        Me._vaSpread5_3.Name = "_vaSpread5_3"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me._vaSpread5_3.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me._vaSpread5_3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me._vaSpread5_3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me._vaSpread5_3.Size = New System.Drawing.Size(334, 375)
        Me._vaSpread5_3.TabIndex = 1
        '
        '_Label2_40
        '
        Me._Label2_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_40, CType(40, Short))
        Me._Label2_40.Location = New System.Drawing.Point(8, 8)
        Me._Label2_40.Name = "_Label2_40"
        Me._Label2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_40.Size = New System.Drawing.Size(49, 21)
        Me._Label2_40.TabIndex = 152
        Me._Label2_40.Text = "項目"
        Me._Label2_40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SSTab1_TabPage5
        '
        Me._SSTab1_TabPage5.Controls.Add(Me._Label2_54)
        Me._SSTab1_TabPage5.Controls.Add(Me._Label2_56)
        Me._SSTab1_TabPage5.Controls.Add(Me._Label2_57)
        Me._SSTab1_TabPage5.Controls.Add(Me._Label2_58)
        Me._SSTab1_TabPage5.Controls.Add(Me._Label2_59)
        Me._SSTab1_TabPage5.Controls.Add(Me._vaSpread5_4)
        Me._SSTab1_TabPage5.Controls.Add(Me._Frame4_4)
        Me._SSTab1_TabPage5.Controls.Add(Me._Check2_4)
        Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 31)
        Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
        Me._SSTab1_TabPage5.Size = New System.Drawing.Size(1241, 765)
        Me._SSTab1_TabPage5.TabIndex = 5
        Me._SSTab1_TabPage5.Text = "ＥＣ識別設定"
        '
        '_Label2_54
        '
        Me._Label2_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label2_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_54.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_54, CType(54, Short))
        Me._Label2_54.Location = New System.Drawing.Point(16, 60)
        Me._Label2_54.Name = "_Label2_54"
        Me._Label2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_54.Size = New System.Drawing.Size(129, 21)
        Me._Label2_54.TabIndex = 180
        Me._Label2_54.Text = "ＥＣ識別"
        Me._Label2_54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_56
        '
        Me._Label2_56.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_56.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_56, CType(56, Short))
        Me._Label2_56.Location = New System.Drawing.Point(16, 164)
        Me._Label2_56.Name = "_Label2_56"
        Me._Label2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_56.Size = New System.Drawing.Size(356, 21)
        Me._Label2_56.TabIndex = 185
        Me._Label2_56.Text = "ＥＣ識別では、最下段にＮＧ品の搬送先設定を"
        '
        '_Label2_57
        '
        Me._Label2_57.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_57.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_57, CType(57, Short))
        Me._Label2_57.Location = New System.Drawing.Point(16, 188)
        Me._Label2_57.Name = "_Label2_57"
        Me._Label2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_57.Size = New System.Drawing.Size(341, 21)
        Me._Label2_57.TabIndex = 186
        Me._Label2_57.Text = "行います。"
        '
        '_Label2_58
        '
        Me._Label2_58.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_58.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_58, CType(58, Short))
        Me._Label2_58.Location = New System.Drawing.Point(16, 212)
        Me._Label2_58.Name = "_Label2_58"
        Me._Label2_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_58.Size = New System.Drawing.Size(358, 21)
        Me._Label2_58.TabIndex = 187
        Me._Label2_58.Text = "最下段の設定が存在しない場合は、１４段目へ"
        '
        '_Label2_59
        '
        Me._Label2_59.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_59.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_59, CType(59, Short))
        Me._Label2_59.Location = New System.Drawing.Point(16, 236)
        Me._Label2_59.Name = "_Label2_59"
        Me._Label2_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_59.Size = New System.Drawing.Size(344, 21)
        Me._Label2_59.TabIndex = 188
        Me._Label2_59.Text = "ＮＧ品の搬送を行います。"
        '
        '_vaSpread5_4
        '
        Me._vaSpread5_4.AllowUserToAddRows = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me._vaSpread5_4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me._vaSpread5_4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me._vaSpread5_4.DefaultCellStyle = DataGridViewCellStyle18
        Me._vaSpread5_4.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me._vaSpread5_4.EnableHeadersVisualStyles = False
        Me._vaSpread5_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me._vaSpread5_4.IsOnlyInputNumber = False
        Me._vaSpread5_4.Location = New System.Drawing.Point(388, 108)
        Me._vaSpread5_4.MultiSelect = False
        Me._vaSpread5_4.Name = "_vaSpread5_4"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me._vaSpread5_4.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me._vaSpread5_4.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me._vaSpread5_4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me._vaSpread5_4.Size = New System.Drawing.Size(545, 650)
        Me._vaSpread5_4.TabIndex = 1
        '
        '_Frame4_4
        '
        Me._Frame4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Frame4_4.Controls.Add(Me._Combo4_4)
        Me._Frame4_4.Controls.Add(Me._Label2_55)
        Me._Frame4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Frame4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.SetIndex(Me._Frame4_4, CType(4, Short))
        Me._Frame4_4.Location = New System.Drawing.Point(416, 40)
        Me._Frame4_4.Name = "_Frame4_4"
        Me._Frame4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame4_4.Size = New System.Drawing.Size(409, 57)
        Me._Frame4_4.TabIndex = 181
        '
        '_Combo4_4
        '
        Me._Combo4_4.BackColor = System.Drawing.SystemColors.Window
        Me._Combo4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo4_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo4_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.SetIndex(Me._Combo4_4, CType(4, Short))
        Me._Combo4_4.Location = New System.Drawing.Point(72, 16)
        Me._Combo4_4.Name = "_Combo4_4"
        Me._Combo4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo4_4.Size = New System.Drawing.Size(289, 27)
        Me._Combo4_4.TabIndex = 0
        '
        '_Label2_55
        '
        Me._Label2_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_55.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_55, CType(55, Short))
        Me._Label2_55.Location = New System.Drawing.Point(24, 20)
        Me._Label2_55.Name = "_Label2_55"
        Me._Label2_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_55.Size = New System.Drawing.Size(49, 21)
        Me._Label2_55.TabIndex = 183
        Me._Label2_55.Text = "項目"
        Me._Label2_55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Check2_4
        '
        Me._Check2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_4, CType(4, Short))
        Me._Check2_4.Location = New System.Drawing.Point(152, 56)
        Me._Check2_4.Name = "_Check2_4"
        Me._Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_4.Size = New System.Drawing.Size(233, 29)
        Me._Check2_4.TabIndex = 0
        Me._Check2_4.Text = "ＥＣ識別を使用する"
        Me._Check2_4.UseVisualStyleBackColor = False
        '
        '_SSTab1_TabPage6
        '
        Me._SSTab1_TabPage6.Controls.Add(Me._Label2_53)
        Me._SSTab1_TabPage6.Controls.Add(Me._Label2_49)
        Me._SSTab1_TabPage6.Controls.Add(Me._Label2_39)
        Me._SSTab1_TabPage6.Controls.Add(Me._Label2_38)
        Me._SSTab1_TabPage6.Controls.Add(Me.vaSpread6)
        Me._SSTab1_TabPage6.Controls.Add(Me._Combo5_1)
        Me._SSTab1_TabPage6.Controls.Add(Me._Combo5_0)
        Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 31)
        Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
        Me._SSTab1_TabPage6.Size = New System.Drawing.Size(1241, 765)
        Me._SSTab1_TabPage6.TabIndex = 6
        Me._SSTab1_TabPage6.Text = "ワットロス"
        '
        '_Label2_53
        '
        Me._Label2_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_53.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_53, CType(53, Short))
        Me._Label2_53.Location = New System.Drawing.Point(96, 236)
        Me._Label2_53.Name = "_Label2_53"
        Me._Label2_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_53.Size = New System.Drawing.Size(153, 21)
        Me._Label2_53.TabIndex = 176
        Me._Label2_53.Text = " Px 判定"
        '
        '_Label2_49
        '
        Me._Label2_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_49.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_49, CType(49, Short))
        Me._Label2_49.Location = New System.Drawing.Point(96, 152)
        Me._Label2_49.Name = "_Label2_49"
        Me._Label2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_49.Size = New System.Drawing.Size(153, 21)
        Me._Label2_49.TabIndex = 177
        Me._Label2_49.Text = " Sense 設定"
        '
        '_Label2_39
        '
        Me._Label2_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_39, CType(39, Short))
        Me._Label2_39.Location = New System.Drawing.Point(96, 108)
        Me._Label2_39.Name = "_Label2_39"
        Me._Label2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_39.Size = New System.Drawing.Size(153, 21)
        Me._Label2_39.TabIndex = 178
        Me._Label2_39.Text = " Att 設定"
        '
        '_Label2_38
        '
        Me._Label2_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_38, CType(38, Short))
        Me._Label2_38.Location = New System.Drawing.Point(32, 68)
        Me._Label2_38.Name = "_Label2_38"
        Me._Label2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_38.Size = New System.Drawing.Size(153, 21)
        Me._Label2_38.TabIndex = 179
        Me._Label2_38.Text = " 測定条件"
        '
        'vaSpread6
        '
        Me.vaSpread6.AllowUserToAddRows = False
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vaSpread6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.vaSpread6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vaSpread6.DefaultCellStyle = DataGridViewCellStyle20
        Me.vaSpread6.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.vaSpread6.EnableHeadersVisualStyles = False
        Me.vaSpread6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.vaSpread6.IsOnlyInputNumber = False
        Me.vaSpread6.Location = New System.Drawing.Point(256, 196)
        Me.vaSpread6.MultiSelect = False
        Me.vaSpread6.Name = "vaSpread6"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vaSpread6.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.vaSpread6.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vaSpread6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vaSpread6.Size = New System.Drawing.Size(546, 75)
        Me.vaSpread6.TabIndex = 2
        '
        '_Combo5_1
        '
        Me._Combo5_1.BackColor = System.Drawing.SystemColors.Window
        Me._Combo5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo5.SetIndex(Me._Combo5_1, CType(1, Short))
        Me._Combo5_1.Items.AddRange(New Object() {" X 10", "  X 5", "  X 2", "  X 1"})
        Me._Combo5_1.Location = New System.Drawing.Point(256, 148)
        Me._Combo5_1.Name = "_Combo5_1"
        Me._Combo5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo5_1.Size = New System.Drawing.Size(257, 27)
        Me._Combo5_1.TabIndex = 1
        '
        '_Combo5_0
        '
        Me._Combo5_0.BackColor = System.Drawing.SystemColors.Window
        Me._Combo5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo5_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo5_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Combo5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo5.SetIndex(Me._Combo5_0, CType(0, Short))
        Me._Combo5_0.Items.AddRange(New Object() {" 1/1", " 1/2", " 1/5", " 1/10"})
        Me._Combo5_0.Location = New System.Drawing.Point(256, 104)
        Me._Combo5_0.Name = "_Combo5_0"
        Me._Combo5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo5_0.Size = New System.Drawing.Size(257, 27)
        Me._Combo5_0.TabIndex = 0
        '
        '_SSTab1_TabPage7
        '
        Me._SSTab1_TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage7.Controls.Add(Me.Label13)
        Me._SSTab1_TabPage7.Controls.Add(Me._Combo6_3)
        Me._SSTab1_TabPage7.Controls.Add(Me._Combo6_2)
        Me._SSTab1_TabPage7.Controls.Add(Me._Combo6_1)
        Me._SSTab1_TabPage7.Controls.Add(Me._Combo6_0)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label12)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label11)
        Me._SSTab1_TabPage7.Controls.Add(Me._Text8_1)
        Me._SSTab1_TabPage7.Controls.Add(Me._Text8_0)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label10)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label9)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label8)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label7)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label6)
        Me._SSTab1_TabPage7.Controls.Add(Me.Label5)
        Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 31)
        Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
        Me._SSTab1_TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTab1_TabPage7.Size = New System.Drawing.Size(1241, 765)
        Me._SSTab1_TabPage7.TabIndex = 7
        Me._SSTab1_TabPage7.Text = "ACテスター"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(243, 245)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 19)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "素子"
        '
        '_Combo6_3
        '
        Me._Combo6_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo6_3.FormattingEnabled = True
        Me._Combo6_3.Location = New System.Drawing.Point(445, 415)
        Me._Combo6_3.Name = "_Combo6_3"
        Me._Combo6_3.Size = New System.Drawing.Size(209, 27)
        Me._Combo6_3.TabIndex = 34
        '
        '_Combo6_2
        '
        Me._Combo6_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo6_2.FormattingEnabled = True
        Me._Combo6_2.Location = New System.Drawing.Point(445, 65)
        Me._Combo6_2.Name = "_Combo6_2"
        Me._Combo6_2.Size = New System.Drawing.Size(209, 27)
        Me._Combo6_2.TabIndex = 33
        '
        '_Combo6_1
        '
        Me._Combo6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo6_1.FormattingEnabled = True
        Me._Combo6_1.Location = New System.Drawing.Point(28, 237)
        Me._Combo6_1.Name = "_Combo6_1"
        Me._Combo6_1.Size = New System.Drawing.Size(209, 27)
        Me._Combo6_1.TabIndex = 32
        '
        '_Combo6_0
        '
        Me._Combo6_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Combo6_0.FormattingEnabled = True
        Me._Combo6_0.Location = New System.Drawing.Point(28, 65)
        Me._Combo6_0.Name = "_Combo6_0"
        Me._Combo6_0.Size = New System.Drawing.Size(209, 27)
        Me._Combo6_0.TabIndex = 31
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(596, 245)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 19)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "kV"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(167, 418)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 19)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "sec"
        '
        '_Text8_1
        '
        Me._Text8_1.AcceptsReturn = True
        Me._Text8_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text8_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text8_1.Location = New System.Drawing.Point(445, 237)
        Me._Text8_1.MaxLength = 8
        Me._Text8_1.Name = "_Text8_1"
        Me._Text8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_1.Size = New System.Drawing.Size(133, 27)
        Me._Text8_1.TabIndex = 26
        Me._Text8_1.Text = "1234"
        '
        '_Text8_0
        '
        Me._Text8_0.AcceptsReturn = True
        Me._Text8_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text8_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text8_0.Location = New System.Drawing.Point(28, 410)
        Me._Text8_0.MaxLength = 8
        Me._Text8_0.Name = "_Text8_0"
        Me._Text8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_0.Size = New System.Drawing.Size(133, 27)
        Me._Text8_0.TabIndex = 25
        Me._Text8_0.Text = "1234"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(451, 372)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(169, 21)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "電圧測定ポイント"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(451, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(169, 21)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "電圧リミッタ"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(451, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(169, 21)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "周波数"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(32, 372)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(169, 21)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "測定時間"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(32, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(169, 21)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "設定チェック周期"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(36, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(169, 21)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = " 最終測定ＡＣ"
        '
        '_Command1_3
        '
        Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
        Me._Command1_3.Location = New System.Drawing.Point(552, 88)
        Me._Command1_3.Name = "_Command1_3"
        Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_3.Size = New System.Drawing.Size(169, 37)
        Me._Command1_3.TabIndex = 3
        Me._Command1_3.Text = "入力キャンセル"
        Me._Command1_3.UseVisualStyleBackColor = False
        '
        '_Command1_2
        '
        Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
        Me._Command1_2.Location = New System.Drawing.Point(376, 88)
        Me._Command1_2.Name = "_Command1_2"
        Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_2.Size = New System.Drawing.Size(169, 37)
        Me._Command1_2.TabIndex = 2
        Me._Command1_2.Text = "編集やり直し"
        Me._Command1_2.UseVisualStyleBackColor = False
        '
        '_Command1_1
        '
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
        Me._Command1_1.Location = New System.Drawing.Point(200, 88)
        Me._Command1_1.Name = "_Command1_1"
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.Size = New System.Drawing.Size(169, 37)
        Me._Command1_1.TabIndex = 1
        Me._Command1_1.Text = "保存"
        Me._Command1_1.UseVisualStyleBackColor = False
        '
        '_Command1_0
        '
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
        Me._Command1_0.Location = New System.Drawing.Point(24, 88)
        Me._Command1_0.Name = "_Command1_0"
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.Size = New System.Drawing.Size(169, 37)
        Me._Command1_0.TabIndex = 0
        Me._Command1_0.Text = "入力開始"
        Me._Command1_0.UseVisualStyleBackColor = False
        '
        'vaSpread1
        '
        Me.vaSpread1.AllowUserToAddRows = False
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vaSpread1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.vaSpread1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vaSpread1.DefaultCellStyle = DataGridViewCellStyle22
        Me.vaSpread1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.vaSpread1.EnableHeadersVisualStyles = False
        Me.vaSpread1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.vaSpread1.IsOnlyInputNumber = False
        Me.vaSpread1.Location = New System.Drawing.Point(318, 8)
        Me.vaSpread1.MultiSelect = False
        Me.vaSpread1.Name = "vaSpread1"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vaSpread1.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.vaSpread1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vaSpread1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vaSpread1.Size = New System.Drawing.Size(931, 70)
        Me.vaSpread1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(729, 45)
        Me.Label4.TabIndex = 92
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Yellow
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(16, 28)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(249, 25)
        Me._Label1_0.TabIndex = 0
        Me._Label1_0.Text = "試験条件：詳細設定"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmConditionDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1264, 960)
        Me.ControlBox = False
        Me.Controls.Add(Me._Command1_4)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me._Command1_3)
        Me.Controls.Add(Me._Command1_2)
        Me.Controls.Add(Me._Command1_1)
        Me.Controls.Add(Me._Command1_0)
        Me.Controls.Add(Me.vaSpread1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._Label1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "frmConditionDetail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "試験条件：詳細設定"
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        CType(Me.vaSpread2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        CType(Me.vaSpread3, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._Frame2_0.ResumeLayout(False)
        Me._Frame2_0.PerformLayout()
        Me._Frame2_1.ResumeLayout(False)
        Me._Frame2_1.PerformLayout()
        Me._Frame2_2.ResumeLayout(False)
        Me._Frame2_2.PerformLayout()
        Me._Frame2_3.ResumeLayout(False)
        Me._Frame2_3.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        CType(Me.vaSpread4, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Frame3_0.ResumeLayout(False)
        Me._Frame3_0.PerformLayout()
        Me._Frame3_1.ResumeLayout(False)
        Me._Frame3_1.PerformLayout()
        Me._Frame3_2.ResumeLayout(False)
        Me._Frame3_2.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me._Frame4_0.ResumeLayout(False)
        CType(Me._vaSpread5_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Frame4_1.ResumeLayout(False)
        CType(Me._vaSpread5_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Frame4_2.ResumeLayout(False)
        CType(Me._vaSpread5_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame6.ResumeLayout(False)
        Me._Frame4_3.ResumeLayout(False)
        CType(Me._vaSpread5_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage5.ResumeLayout(False)
        CType(Me._vaSpread5_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Frame4_4.ResumeLayout(False)
        Me._SSTab1_TabPage6.ResumeLayout(False)
        CType(Me.vaSpread6, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage7.ResumeLayout(False)
        Me._SSTab1_TabPage7.PerformLayout()
        CType(Me.vaSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
