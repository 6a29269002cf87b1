<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lblBackup As System.Windows.Forms.Label

    'メニューボタン：画面名と Command1 の添字は frmMenu.vb の Select Case と一致させること
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim captions() As String = {"試験実績一覧", "実績検索", "実績集計", "月別集計", "試験条件一覧", "実績書作成（抜き取り試験）", "実績書作成（作成表）", "システム設定", "終了"}
        Me.components = New System.ComponentModel.Container()
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.lblBackup = New System.Windows.Forms.Label()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        For i As Short = 0 To CShort(UBound(captions))
            Dim btn As New System.Windows.Forms.Button()
            btn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            btn.Location = New System.Drawing.Point(24, 16 + i * 52)
            btn.Name = "_Command1_" & i
            btn.Size = New System.Drawing.Size(300, 44)
            btn.TabIndex = i
            btn.Text = captions(i)
            Me.Command1.SetIndex(btn, i)
            Me.Controls.Add(btn)
        Next
        '
        'lblBackup
        '
        Me.lblBackup.Location = New System.Drawing.Point(24, 488)
        Me.lblBackup.Name = "lblBackup"
        Me.lblBackup.Size = New System.Drawing.Size(300, 40)
        '
        'frmMenu
        '
        Me.ClientSize = New System.Drawing.Size(348, 536)
        Me.Controls.Add(Me.lblBackup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ServerView"
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
