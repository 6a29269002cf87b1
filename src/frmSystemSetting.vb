' Edits the CSV backup folder and the search-warning threshold stored in ConnectInput. Load copies
' the current values into the text boxes, OK validates both and writes them back through encode,
' and Cancel closes without writing. The folder button exchanges a path with frmFolderSelect
' through the shared frmFolderSelect_ variables.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmSystemSetting
    Inherits System.Windows.Forms.Form
    Private Const lblDefaultCsvBackupFolderTextFormat As String = "※設定なし時の設定値：{0}"
    Private Sub cmdOk_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdOk.Click
        Dim msg As String = Nothing
        ' Checks stop at the first failure, show its message and focus that box, so encode runs
        ' only when both checks pass.
        If Not VBCommon.Util.InputCheck.CheckDirectory(txtBackupDir.Text, "CSVバックアップフォルダ", False, msg) Then
            MsgBox(msg, MsgBoxStyle.OkOnly, "入力確認")
            txtBackupDir.Focus()
            Exit Sub
        End If

        If Not VBCommon.Util.InputCheck.CheckNumeric(txtSearchCaution.Text, "検索警告数の閾値", True, msg) Then
            MsgBox(msg, MsgBoxStyle.OkOnly, "入力確認")
            txtSearchCaution.Focus()
            Exit Sub
        End If

        Call encode()

        MsgBox("このアプリケーションを次回起動した時から、設定が有効となります。")
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdBackupDir_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdBackupDir.Click
        frmFolderSelect_title = "ＣＳＶファイルバックアップパス"
        frmFolderSelect_path = Trim(txtBackupDir.Text)
        frmFolderSelect.ShowDialog()
        ' An empty path after the dialog leaves the text box unchanged.
        If Not frmFolderSelect_path = "" Then
            txtBackupDir.Text = frmFolderSelect_path
        End If
    End Sub


    Private Sub frmSystemSetting_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load


        txtBackupDir.Text = ConnectInput.csv_backup_folder
        txtSearchCaution.Text = VB6.Format(ConnectInput.search_caution)
        lblBackupFolder.Text = String.Format(lblDefaultCsvBackupFolderTextFormat, VBCommon.Util.AppConfig.DefaultCsvBackupFolder)

    End Sub

    Private Sub encode()


        ConnectInput.csv_backup_folder = txtBackupDir.Text
        ' Val reads only the leading number, so "12abc" gives 12 and non-numeric text gives 0.
        ConnectInput.search_caution = CInt(Val(txtSearchCaution.Text))

    End Sub

    ''' <summary>
    ''' Selects all text on entry, so typing replaces the old value.
    ''' </summary>
    Private Sub Text_Enter(eventSender As TextBox, eventArgs As EventArgs) Handles txtSearchCaution.Enter, txtBackupDir.Enter

        eventSender.SelectionStart = 0
        eventSender.SelectionLength = Len(eventSender.Text)

    End Sub

End Class
