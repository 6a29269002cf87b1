<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerformanceInput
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
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray

    'ロット欄 Label3(0..5)、入力欄 Text1(0..)、ボタン Command1(0..2) を InputNames の数だけ並べる
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lotNames() As String = {"試験名称", "機種名", "製造ロット", "試験ロット", "識別区分", "条件Ver"}
        Dim buttons() As String = {"閉じる", "ロット選択", "実行"}
        Dim y As Integer = 12
        Me.components = New System.ComponentModel.Container()
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.SuspendLayout()
        For i As Short = 0 To CShort(UBound(lotNames))
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = lotNames(i), .Location = New System.Drawing.Point(12, y), .Size = New System.Drawing.Size(200, 20)})
            Dim lbl As New System.Windows.Forms.Label With {.Name = "_Label3_" & i, .BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D, .Location = New System.Drawing.Point(220, y), .Size = New System.Drawing.Size(360, 20)}
            Me.Label3.SetIndex(lbl, i)
            Me.Controls.Add(lbl)
            y += 26
        Next
        For i As Short = 0 To CShort(UBound(InputNames))
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = InputNames(i), .Location = New System.Drawing.Point(12, y), .Size = New System.Drawing.Size(200, 20)})
            Dim txt As New System.Windows.Forms.TextBox With {.Name = "_Text1_" & i, .Location = New System.Drawing.Point(220, y), .Size = New System.Drawing.Size(360, 22)}
            Me.Text1.SetIndex(txt, i)
            Me.Controls.Add(txt)
            y += 26
        Next
        For i As Short = 0 To CShort(UBound(buttons))
            Dim btn As New System.Windows.Forms.Button With {.Name = "_Command1_" & i, .Text = buttons(i), .Location = New System.Drawing.Point(12 + i * 196, y + 8), .Size = New System.Drawing.Size(176, 40)}
            Me.Command1.SetIndex(btn, i)
            Me.Controls.Add(btn)
        Next
        '
        'frmPerformanceInput
        '
        Me.ClientSize = New System.Drawing.Size(600, y + 60)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPerformanceInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "実績書作成（抜き取り試験）"
        Me.ResumeLayout(False)
    End Sub
End Class
