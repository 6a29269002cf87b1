<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAggregateMonthSelect
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cndCancel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.cndCancel = New System.Windows.Forms.Button()
    Me.cmdOk = New System.Windows.Forms.Button()
    Me._Label1_0 = New System.Windows.Forms.Label()
    Me.DateTimePicker1 = New VBCommon.Control.CsYmPicker()
    Me.SuspendLayout()
    '
    'cndCancel
    '
    Me.cndCancel.BackColor = System.Drawing.SystemColors.Control
    Me.cndCancel.Cursor = System.Windows.Forms.Cursors.Default
    Me.cndCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cndCancel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cndCancel.Location = New System.Drawing.Point(272, 8)
    Me.cndCancel.Name = "cndCancel"
    Me.cndCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cndCancel.Size = New System.Drawing.Size(113, 49)
    Me.cndCancel.TabIndex = 1
    Me.cndCancel.Text = "キャンセル"
    Me.cndCancel.UseVisualStyleBackColor = False
    '
    'cmdOk
    '
    Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
    Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdOk.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdOk.Location = New System.Drawing.Point(272, 64)
    Me.cmdOk.Name = "cmdOk"
    Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdOk.Size = New System.Drawing.Size(113, 49)
    Me.cmdOk.TabIndex = 2
    Me.cmdOk.Text = "決定"
    Me.cmdOk.UseVisualStyleBackColor = False
    '
    '_Label1_0
    '
    Me._Label1_0.BackColor = System.Drawing.Color.Yellow
    Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Label1_0.Location = New System.Drawing.Point(8, 24)
    Me._Label1_0.Name = "_Label1_0"
    Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label1_0.Size = New System.Drawing.Size(249, 21)
    Me._Label1_0.TabIndex = 0
    Me._Label1_0.Text = "集計月 指定"
    Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'DateTimePicker1
    '
    Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.DateTimePicker1.CustomFormat = "yyyy年MM月"
    Me.DateTimePicker1.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.DateTimePicker1.Location = New System.Drawing.Point(48, 63)
    Me.DateTimePicker1.Name = "DateTimePicker1"
    Me.DateTimePicker1.ShowUpDown = True
    Me.DateTimePicker1.Size = New System.Drawing.Size(187, 36)
    Me.DateTimePicker1.TabIndex = 0
    Me.DateTimePicker1.Value = New Date(2016, 10, 1, 0, 0, 0, 0)
    '
    'frmAggregateMonthSelect
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(390, 129)
    Me.ControlBox = False
    Me.Controls.Add(Me.DateTimePicker1)
    Me.Controls.Add(Me.cndCancel)
    Me.Controls.Add(Me.cmdOk)
    Me.Controls.Add(Me._Label1_0)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Location = New System.Drawing.Point(4, 23)
    Me.Name = "frmAggregateMonthSelect"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "集計月 指定"
    Me.ResumeLayout(False)

  End Sub
    Friend WithEvents DateTimePicker1 As VBCommon.Control.CsYmPicker
#End Region 
End Class
