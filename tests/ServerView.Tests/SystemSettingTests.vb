''' <summary>
''' System settings (menu button 7: frmSystemSetting, its folder dialog frmFolderSelect): the CSV
''' backup folder and the search warning threshold, written to SystemSet.sys when the menu closes
''' and read again at the next start.
''' </summary>
Public Class SystemSettingTests

    <Fact>
    Public Sub FolderPickedAndThresholdShowAfterARestart()
        ' NewDatabase presets the backup folder to dir\backup and the threshold to 1000; the
        ' folder must exist for the folder dialog to start in it.
        Dim dir = NewDatabase()
        IO.Directory.CreateDirectory(Path.Combine(dir, "backup"))
        IO.Directory.CreateDirectory(Path.Combine(dir, "picked"))
        Dim seen As List(Of String) = Nothing
        RunUI(Sub()
                  ' Answers go to modal forms in the order they come up: the settings form, the
                  ' folder dialog its button opens, then the message after OK. Later runs the
                  ' settings clicks inside that form's own loop so the next two answers still
                  ' fire; seen holds all three texts, and Skip(1) drops the settings form's own.
                  seen = Answer(Later(Of frmSystemSetting)(Sub(f)
                                                               f.txtSearchCaution.Text = "5"
                                                               f.cmdBackupDir.PerformClick()
                                                               f.cmdOk.PerformClick()
                                                           End Sub),
                                Sub(frm, text)
                                    ' The dialog starts in the old folder: up with "..", into "picked".
                                    Dim f = DirectCast(frm, frmFolderSelect)
                                    ' From backup, ".." climbs to dir and "picked" then enters the
                                    ' new folder.
                                    f.lstFolder.SelectedItem = ".."
                                    Raise(f.lstFolder, "OnDoubleClick", EventArgs.Empty)
                                    f.lstFolder.SelectedItem = "picked"
                                    Raise(f.lstFolder, "OnDoubleClick", EventArgs.Empty)
                                    f.cmdOk.PerformClick()
                                End Sub,
                                Click("OK"))
                  Forms.frmMenu.Show()
                  Forms.frmMenu.Command1(7).PerformClick()
                  ' Button 7's form is modal, so this close runs only after OK has ended it, and
                  ' the close writes the settings.
                  Forms.frmMenu.Command1(8).PerformClick()
              End Sub)
        Assert.Equal({"ＣＳＶファイルバックアップパス", "このアプリケーションを次回起動した時から、設定が有効となります。"}, seen.Skip(1).Take(2))
        ' Only the restart reads SystemSet.sys back, so the form then shows the saved values
        ' rather than what was typed.
        Restart()
        Assert.Equal({Path.Combine(dir, "picked"), "5"}, ShownSettings())
    End Sub

    <Fact>
    Public Sub OkRefusesAWrongThresholdOrFolderAndCancelKeepsTheOldValues()
        Dim dir = NewDatabase()
        IO.Directory.CreateDirectory(Path.Combine(dir, "backup"))
        Dim seen As List(Of String) = Nothing
        Dim afterFolderCancel As String = Nothing
        Dim reopened As String() = Nothing
        RunUI(Sub()
                  seen = Answer(Later(Of frmSystemSetting)(Sub(f)
                                                               ' Each of the three refused inputs raises a message,
                                                               ' answered by one Click("OK") in order: not a
                                                               ' number, empty, then a missing folder; キャンセル then
                                                               ' closes the folder dialog.
                                                               f.txtSearchCaution.Text = "abc"
                                                               f.cmdOk.PerformClick()
                                                               f.txtSearchCaution.Text = ""
                                                               f.cmdOk.PerformClick()
                                                               f.txtSearchCaution.Text = "5"
                                                               f.txtBackupDir.Text = Path.Combine(dir, "none")
                                                               f.cmdOk.PerformClick()
                                                               f.cmdBackupDir.PerformClick()
                                                               ' After the folder dialog is cancelled, the folder
                                                               ' box still holds the text typed into it.
                                                               afterFolderCancel = f.txtBackupDir.Text
                                                               f.cmdCancel.PerformClick()
                                                           End Sub), Click("OK"), Click("OK"), Click("OK"), Click("キャンセル"))
                  Forms.frmMenu.Show()
                  Forms.frmMenu.Command1(7).PerformClick()
                  ' A second answer for the form reopened by button 7; it reads what the form
                  ' loads after the earlier Cancel.
                  Answer(Sub(frm, text)
                             Dim f = DirectCast(frm, frmSystemSetting)
                             reopened = {f.txtBackupDir.Text, f.txtSearchCaution.Text}
                             f.cmdCancel.PerformClick()
                         End Sub)
                  Forms.frmMenu.Command1(7).PerformClick()
                  Forms.frmMenu.Close()
              End Sub)
        Assert.Equal({"検索警告数の閾値は数値で入力して下さい。", "検索警告数の閾値を入力して下さい。", "CSVバックアップフォルダが存在しません。", "ＣＳＶファイルバックアップパス"}, seen.Skip(1).Take(4))
        Assert.Equal(Path.Combine(dir, "none"), afterFolderCancel)
        ' Cancel kept the preset folder and 1000, not the inputs that were refused.
        Assert.Equal({Path.Combine(dir, "backup"), "1000"}, reopened)
        Restart()
        ' The menu's close in Restart wrote out ConnectInput, which nothing had changed, so the
        ' file gives back the old values.
        Assert.Equal({Path.Combine(dir, "backup"), "1000"}, {ConnectPreset.csv_backup_folder, CStr(ConnectPreset.search_caution)})
    End Sub

    <Fact>
    Public Sub AfterARestartTheSearchAsksOverTheThresholdAndTheCsvCopyGoesToTheFolder()
        Dim dir = NewDatabase()
        ' Six rows with Kishu A: one more than the threshold of 5 set below, so the search must
        ' warn.
        For i = 1 To 6
            Insert("Effect", "Kishu", "A", "LotMaker", "M", "LotTest", 1, "SosiSNo", i, "Sk2Use", 0, "DateStart", 45000.0)
        Next
        ' Set in ConnectInput only; the search uses ConnectPreset, which gets these values after
        ' Restart saves and reloads them.
        ConnectInput.csv_backup_folder = Path.Combine(dir, "copies")
        ConnectInput.search_caution = 5
        Restart()
        Dim csv = Path.Combine(dir, "result.CSV")
        Dim seen As List(Of String) = Nothing
        ' frmSearchResult and its warning come up in either order; once filled, its CSV 保存 then 閉じる.
        Dim result = Sub(frm As Form, text As String)
                         ' Any form but the result is the over-threshold warning, answered Yes;
                         ' result is queued twice because the two can come in either order.
                         If TypeOf frm IsNot frmSearchResult Then
                             Click("Yes")(frm, text)
                             Exit Sub
                         End If
                         WhenFilled(Sub(r) r.Command1(2).PerformClick())(frm, text)
                     End Sub
        OnScreen(1, Sub(f As frmEffectSearchCondition)
                        f.Check1(0).CheckState = CheckState.Checked
                        f.Text1(0).Text = "A"
                        f.Combo4(0).SelectedIndex = 0
                        f.Combo3(0).SelectedIndex = 0
                        ' Registered from inside the shown search form, before its search button
                        ' is pressed; the third answer saves the CSV as result.CSV.
                        seen = Answer(result, result, FileAnswer(csv, "Save"))
                        f.Command1(3).PerformClick()
                    End Sub, Sub(f) f.Close())
        ' The warning text carries the record count, here 6.
        Assert.Contains("結果レコードが大きくなりました。 [6]件", String.Join("|", seen))
        ' The copy to the backup folder may land later; this polls up to 50 × 100 ms = 5 s for it.
        For i = 1 To 50
            If IO.File.Exists(Path.Combine(dir, "copies", "result.CSV")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(IO.File.ReadAllText(csv), IO.File.ReadAllText(Path.Combine(dir, "copies", "result.CSV")))
    End Sub

    ''' <summary>
    ''' The menu closes (SaveEnviron), then the start as Main does it: a new process's settings,
    ''' LoadEnviron, ConnectPreset = ConnectInput.
    ''' </summary>
    Private Shared Sub Restart()
        ' Showing and closing the menu runs its close, which saves ConnectInput to SystemSet.sys.
        RunUI(Sub()
                  Forms.frmMenu.Show()
                  Forms.frmMenu.Close()
              End Sub)
        ' Cleared first, so that the values after LoadEnviron can only come from the file.
        ConnectInput = New SERVER_VIEW_SETTING_TYPE
        LoadEnviron()
        ConnectPreset = ConnectInput
    End Sub

    ''' <summary>Opens the settings from the menu and returns the folder and threshold shown; キャンセル.</summary>
    Private Shared Function ShownSettings() As String()
        Dim shown As String() = Nothing
        ' Cancel leaves the settings as they were.
        OnScreen(7, Sub(f As frmSystemSetting) shown = {f.txtBackupDir.Text, f.txtSearchCaution.Text}, Sub(f) f.cmdCancel.PerformClick())
        Return shown
    End Function
End Class
