''' <summary>
''' The start job: Module1.Main through the settings, ConnectDB and ShowMainForm.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainShowsTheMenuAndSavesTheSettingsWhenItCloses()
        Dim dbFile = VBCommon.Util.ConstUtil.DbPath
        ' Main's ConnectDB opens the database at DbPath, so a fresh schema database is copied
        ' there, replacing any file already there; NewDatabase also sets APP_PATH to its temp
        ' folder, where SystemSet.sys is looked for at the end.
        IO.File.Copy(Path.Combine(NewDatabase(), "ServerView.db"), dbFile, True)
        Dim shown As Boolean
        RunUI(Sub()
                  ' The tick runs on this thread while Main is inside the menu, so it can see the
                  ' menu and press button 8 to close it; the 200 ms gives the menu time to appear.
                  Dim timer As New Windows.Forms.Timer With {.Interval = 200}
                  AddHandler timer.Tick, Sub()
                                             ' Stopped first, so the button is pressed only once.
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

    <Fact>
    Public Sub WithoutTheDatabaseFileMainSaysSoAndEnds()
        Assert.True(StartEndsAfterMessage(ProgramCopy(True), "ServerView"))
    End Sub

    <Fact>
    Public Sub WithoutTheSettingsFileMainShowsTheSettingsErrorAndEnds()
        Dim dir = ProgramCopy(False)
        IO.File.Copy(Path.Combine(NewDatabase(), "ServerView.db"), Path.Combine(dir, "ServerView.db"))
        Assert.True(StartEndsAfterMessage(dir, "起動出来ません"))
    End Sub

    ' The program as built, in a folder of its own, with or without its settings file and with no database.
    Private Function ProgramCopy(withSettings As Boolean) As String
        ' A GUID in format N gives each copy a folder of its own.
        Dim dir = Path.Combine(Path.GetTempPath(), "svp" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim bin = AppDomain.CurrentDomain.BaseDirectory
        For Each f In Directory.GetFiles(bin, "*.dll").Concat({Path.Combine(bin, "ServerView.exe")})
            IO.File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        ' The test assembly's config becomes the program's exe.config; without it the program
        ' starts with no settings file.
        If withSettings Then IO.File.Copy(Path.Combine(bin, "ServerView.Tests.dll.config"), Path.Combine(dir, "ServerView.exe.config"))
        Return dir
    End Function

    ' Starts the program as a user would; true when a message titled so comes up and, once it
    ' is answered, the program ends.
    Private Function StartEndsAfterMessage(dir As String, title As String) As Boolean
        ' The program runs in a process of its own under mono, in the copy folder, so its ending
        ' cannot end the test run.
        Using program = Process.Start(New ProcessStartInfo("mono", "ServerView.exe") With {.WorkingDirectory = dir, .UseShellExecute = False})
            Dim window As String = Nothing
            Dim giveUp = Now.AddSeconds(30)
            Do While window Is Nothing AndAlso Now < giveUp
                Threading.Thread.Sleep(500)
                ' Every visible named window is listed and the first whose title is exactly the
                ' given one is kept; this repeats every 500 ms for up to 30 s.
                window = Xdotool("search --onlyvisible --name .").FirstOrDefault(Function(w) Xdotool("getwindowname " & w).FirstOrDefault() = title)
            Loop
            ' Return answers the message; with no window found nothing is sent and the wait below
            ' still takes its 15 s.
            If window IsNot Nothing Then Xdotool("key --window " & window & " Return")
            Dim ended = program.WaitForExit(15000)
            If Not ended Then program.Kill()
            Return window IsNot Nothing AndAlso ended
        End Using
    End Function

    Private Function Xdotool(arguments As String) As String()
        Using p = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
            ' Output is read to its end before waiting and split on line feeds with empty lines
            ' dropped, so finding no window gives an empty array.
            Dim lines = p.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            p.WaitForExit()
            Return lines
        End Using
    End Function
End Class
