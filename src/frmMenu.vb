''' <summary>
''' Main menu: opens each screen and tells the user how a CSV backup copy went.
''' </summary>
Friend Class frmMenu

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Select Case Command1.GetIndex(eventSender)
            Case 0 : frmEffectList.ShowDialog()
            Case 1 : frmEffectSearchCondition.ShowDialog()
            Case 2 : frmEffectAggregateCondition.ShowDialog()
            Case 3 : frmMonthlyReportCondition.ShowDialog()
            Case 4 : frmJyoukenList.ShowDialog()
            Case 5 : frmPerformanceInput.ShowDialog()
            Case 6 : frmPerformanceInput2.ShowDialog()
            Case 7 : frmSystemSetting.ShowDialog()
            Case 8 : Me.Close()
        End Select
    End Sub

    Private Sub frmMenu_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The remembered paths and the system settings are written for the next start.
        Call SaveEnviron()
    End Sub

    ''' <summary>
    ''' Called by VBCommon.Util.Backup off the UI thread once the CSV copy is in the backup folder.
    ''' </summary>
    Public Sub BackupComplete()
        Me.BeginInvoke(New Action(Sub() lblBackup.Text = "CSVバックアップ完了：" & ConnectPreset.csv_backup_folder))
    End Sub

    Public Sub BackupError(ByVal ex As Exception)
        Me.BeginInvoke(New Action(Sub() lblBackup.Text = "CSVバックアップ失敗：" & ex.Message))
    End Sub
End Class
