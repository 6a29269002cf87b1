''' <summary>
''' The start job: Module1.Main through the settings, ConnectDB and ShowMainForm.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainShowsTheMenuAndSavesTheSettingsWhenItCloses()
        Dim dbFile = VBCommon.Util.ConstUtil.DbPath
        IO.File.Copy(Path.Combine(NewDatabase(), "ServerView.db"), dbFile, True)
        Dim shown As Boolean
        RunUI(Sub()
                  Dim timer As New Windows.Forms.Timer With {.Interval = 200}
                  AddHandler timer.Tick, Sub()
                                             timer.Stop()
                                             shown = Forms.frmMenu.Visible
                                             Forms.frmMenu.Command1(8).PerformClick()
                                         End Sub
                  timer.Start()
                  Module1.Main()
              End Sub)
        Assert.True(shown)
        Assert.Same(GetType(VBCommon.Util.Database), NormalDefine.Database.GetType())
        Assert.True(IO.File.Exists(Path.Combine(APP_PATH, "SystemSet.sys")))
    End Sub
End Class
