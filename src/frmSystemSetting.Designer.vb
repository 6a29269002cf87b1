<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSystemSetting
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネントリストをクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'必要な Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtSearchCaution As System.Windows.Forms.TextBox
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtSearchCaution = New System.Windows.Forms.TextBox()
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.cmdOk = New System.Windows.Forms.Button()
		Me.cmdBackupDir = New System.Windows.Forms.Button()
		Me.txtBackupDir = New System.Windows.Forms.TextBox()
		Me._Label1_7 = New System.Windows.Forms.Label()
		Me._Label1_10 = New System.Windows.Forms.Label()
		Me._Label1_9 = New System.Windows.Forms.Label()
		Me._Label1_8 = New System.Windows.Forms.Label()
		Me._Label1_1 = New System.Windows.Forms.Label()
		Me._Label1_0 = New System.Windows.Forms.Label()
		Me.lblBackupFolder = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'txtSearchCaution
		'
		Me.txtSearchCaution.AcceptsReturn = True
		Me.txtSearchCaution.BackColor = System.Drawing.SystemColors.Window
		Me.txtSearchCaution.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSearchCaution.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtSearchCaution.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSearchCaution.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSearchCaution.Location = New System.Drawing.Point(159, 203)
		Me.txtSearchCaution.MaxLength = 9
		Me.txtSearchCaution.Name = "txtSearchCaution"
		Me.txtSearchCaution.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSearchCaution.Size = New System.Drawing.Size(81, 22)
		Me.txtSearchCaution.TabIndex = 2
		Me.txtSearchCaution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(391, 241)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(137, 53)
		Me.cmdCancel.TabIndex = 4
		Me.cmdCancel.Text = "キャンセル"
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'cmdOk
		'
		Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOk.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOk.Location = New System.Drawing.Point(231, 241)
		Me.cmdOk.Name = "cmdOk"
		Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOk.Size = New System.Drawing.Size(137, 53)
		Me.cmdOk.TabIndex = 3
		Me.cmdOk.Text = "ＯＫ"
		Me.cmdOk.UseVisualStyleBackColor = False
		'
		'cmdBackupDir
		'
		Me.cmdBackupDir.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBackupDir.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBackupDir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBackupDir.Location = New System.Drawing.Point(632, 70)
		Me.cmdBackupDir.Name = "cmdBackupDir"
		Me.cmdBackupDir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBackupDir.Size = New System.Drawing.Size(97, 29)
		Me.cmdBackupDir.TabIndex = 1
		Me.cmdBackupDir.TabStop = False
		Me.cmdBackupDir.Text = "参照 ..."
		Me.cmdBackupDir.UseVisualStyleBackColor = False
		'
		'txtBackupDir
		'
		Me.txtBackupDir.AcceptsReturn = True
		Me.txtBackupDir.BackColor = System.Drawing.SystemColors.Window
		Me.txtBackupDir.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBackupDir.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtBackupDir.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBackupDir.Location = New System.Drawing.Point(150, 105)
		Me.txtBackupDir.MaxLength = 0
		Me.txtBackupDir.Name = "txtBackupDir"
		Me.txtBackupDir.ReadOnly = True
		Me.txtBackupDir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBackupDir.Size = New System.Drawing.Size(577, 22)
		Me.txtBackupDir.TabIndex = 0
		'
		'_Label1_7
		'
		Me._Label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label1_7.Location = New System.Drawing.Point(25, 106)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(119, 19)
		Me._Label1_7.TabIndex = 8
		Me._Label1_7.Text = "バックアップ先"
		'
		'_Label1_10
		'
		Me._Label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label1_10.Location = New System.Drawing.Point(263, 207)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(201, 17)
		Me._Label1_10.TabIndex = 15
		Me._Label1_10.Text = "件を超える場合は警告する"
		'
		'_Label1_9
		'
		Me._Label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label1_9.Location = New System.Drawing.Point(31, 207)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(121, 17)
		Me._Label1_9.TabIndex = 13
		Me._Label1_9.Text = "レコード件数が "
		'
		'_Label1_8
		'
		Me._Label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label1_8.Location = New System.Drawing.Point(8, 171)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(145, 17)
		Me._Label1_8.TabIndex = 12
		Me._Label1_8.Text = "検索時の警告"
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label1_1.Location = New System.Drawing.Point(8, 60)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(129, 17)
		Me._Label1_1.TabIndex = 2
		Me._Label1_1.Text = "CSVバックアップ"
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.Yellow
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label1_0.Location = New System.Drawing.Point(220, 16)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(305, 21)
		Me._Label1_0.TabIndex = 0
		Me._Label1_0.Text = "システム設定"
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblBackupFolder
		'
		Me.lblBackupFolder.AutoSize = True
		Me.lblBackupFolder.BackColor = System.Drawing.SystemColors.Control
		Me.lblBackupFolder.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBackupFolder.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblBackupFolder.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblBackupFolder.Location = New System.Drawing.Point(26, 135)
		Me.lblBackupFolder.Name = "lblBackupFolder"
		Me.lblBackupFolder.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBackupFolder.Size = New System.Drawing.Size(183, 15)
		Me.lblBackupFolder.TabIndex = 16
		Me.lblBackupFolder.Text = "※設定なし時の設定値："
		'
		'frmSystemSetting
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(738, 311)
		Me.Controls.Add(Me.lblBackupFolder)
		Me.Controls.Add(Me.cmdBackupDir)
		Me.Controls.Add(Me.txtSearchCaution)
		Me.Controls.Add(Me.txtBackupDir)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOk)
		Me.Controls.Add(Me._Label1_10)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Label1_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSystemSetting"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "システム設定"
		Me.ResumeLayout(False)
		Me.PerformLayout()

End Sub
    Public WithEvents cmdBackupDir As Button
    Public WithEvents txtBackupDir As TextBox
    Public WithEvents lblBackupFolder As Label
#End Region
End Class
