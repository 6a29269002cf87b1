''' <summary>
''' The monthly report: frmMonthlyReportCondition (month, grouping boxes, .SVGS files, 集計実行) and
''' frmMonthlyReportResult (per-day counts, 停止, header sort, CSV 保存/追記), opened from the menu.
''' </summary>
Public Class MonthlyReportTests

    ' Column 0 試験名称, 1 月合計, then day d in column d + 1.
    <Fact>
    Public Sub GroupingByKishuCountsEachDayOfTheMonth()
        Seed()
        Dim rows As List(Of String) = Nothing
        Report(Sub(r) rows = Grid(r))
        Assert.Equal({"B,3,,,1,2,", "A,4,,,1,1,2"}, rows)
    End Sub

    <Fact>
    Public Sub CsvSaveWritesTheGridAndABackupCopy()
        Dim csv = Path.Combine(Seed(), "report.CSV")
        Dim told As String = Nothing
        Report(Sub(r)
                   r.Command1(2).PerformClick()
                   told = BackupLabel()
               End Sub, LaterFile(csv, "Save"))
        Assert.Equal({Header, """B"",3,0,0,1,2,0" & Zeros, """A"",4,0,0,1,1,2" & Zeros}, File.ReadAllLines(csv))
        Assert.Equal(File.ReadAllText(csv), File.ReadAllText(Path.Combine(APP_PATH, "backup", "report.CSV")))
        Assert.StartsWith("CSVバックアップ完了", told)
    End Sub

    ' The save dialog asks whether to overwrite the file that is then appended to (OK).
    <Fact>
    Public Sub CsvAppendAddsHeaderAndRowsAfterTheFile()
        Dim csv = Path.Combine(Seed(), "report.CSV")
        File.WriteAllText(csv, "April" & vbCrLf)
        Report(Sub(r)
                   r.Command1(3).PerformClick()
                   BackupLabel()
               End Sub, LaterFile(csv, "Save"), Click("OK"))
        Assert.Equal({"April", Header, """B"",3,0,0,1,2,0" & Zeros, """A"",4,0,0,1,1,2" & Zeros}, File.ReadAllLines(csv))
        Assert.Equal(File.ReadAllText(csv), File.ReadAllText(Path.Combine(APP_PATH, "backup", "report.CSV")))
    End Sub

    ' 停止 is clicked as soon as the first row's first cell is written.
    <Fact>
    Public Sub StopLeavesTheLaterRowsBlank()
        Seed()
        Dim rows As List(Of String) = Nothing
        Filling = Sub(r) AddHandler r.vaSpread1.CellValueChanged,
                      Sub(s, e) If e.RowIndex = 0 AndAlso e.ColumnIndex = 0 Then r.Command1(1).PerformClick()
        Report(Sub(r) rows = Grid(r))
        Assert.Equal({"B,3,,,1,2,", ",,,,,,"}, rows)
    End Sub

    ' Clicks 月合計, 試験名称, 1日: the rows tie on 1日, so 試験名称 orders them.
    <Fact>
    Public Sub HeaderClicksSortByTheLastThreeClickedColumnsNewestFirst()
        Seed()
        Dim rows As List(Of String) = Nothing
        Report(Sub(r)
                   For Each c In {1, 0, 2}
                       HeaderClick(r.vaSpread1, c)
                   Next
                   rows = Grid(r)
               End Sub)
        Assert.Equal({"A,4,,,1,1,2", "B,3,,,1,2,"}, rows)
    End Sub

    <Fact>
    Public Sub ConditionFileSavesAndReadsBackTheBoxes()
        Dim file = Path.Combine(NewDatabase(), "cond.SVGS")
        Dim boxes As String = Nothing
        OnCondition(Sub(c)
                        c.Check1(1).CheckState = CheckState.Checked
                        c.Check1(3).CheckState = CheckState.Checked
                        c.Command1(2).PerformClick()
                        c.Check1(1).CheckState = CheckState.Unchecked
                        c.Check1(0).CheckState = CheckState.Checked
                        c.Command1(1).PerformClick()
                        boxes = String.Concat(Enumerable.Range(0, 11).Select(Function(i) CInt(c.Check1(i).CheckState)))
                    End Sub, LaterFile(file, "Save"), LaterFile(file, "Open"))
        Assert.Equal("01010000000", boxes)
    End Sub

    <Fact>
    Public Sub ConditionFilesThatCannotBeWrittenOrReadAreTold()
        Dim bad = Path.Combine(NewDatabase(), "bad.SVGS")
        IO.File.WriteAllText(bad, "x" & vbCrLf)
        Dim seen = OnCondition(Sub(c)
                                   c.Command1(2).PerformClick()
                                   c.Command1(1).PerformClick()
                               End Sub, LaterFile("/proc/cond.SVGS", "Save"), Click("OK"), LaterFile(bad, "Open"), Click("OK"))
        Assert.Equal({"ファイル書込 /proc/cond.SVGS でエラーが発生しました", "ファイル読込 " & bad & " でエラーが発生しました"}, seen.Where(Function(t) t.StartsWith("ファイル")))
    End Sub

    <Fact>
    Public Sub AFutureMonthOrNoBoxIsRefused()
        NewDatabase()
        Dim seen = OnCondition(Sub(c)
                                   c.Check1(0).CheckState = CheckState.Checked
                                   c.DateTimePicker1.Value = Now.AddMonths(1)
                                   c.Command1(3).PerformClick()
                                   c.Check1(0).CheckState = CheckState.Unchecked
                                   c.DateTimePicker1.Value = Now
                                   c.Command1(3).PerformClick()
                               End Sub, Click("OK"), Click("OK"))
        Assert.Equal({"今月以降の集計は出来ません", "集計分類項目から、最低限１項目を選択して下さい"}, seen.Skip(1))
    End Sub

    Private Shared ReadOnly Header As String = """試験名称"",""月合計""" & String.Concat(Enumerable.Range(1, 31).Select(Function(d) ",""" & d & "日"""))
    Private Shared ReadOnly Zeros As String = String.Concat(Enumerable.Repeat(",0", 26))

    ''' <summary>Runs on the result screen before its fill starts.</summary>
    Private Filling As Action(Of frmMonthlyReportResult)

    ''' <summary>Kishu B on May 3 and 4 2023, A on May 3, 4 and 5, and one A on June 1 (next month).</summary>
    Private Shared Function Seed() As String
        Dim dir = NewDatabase()
        For Each r In {"B 3 10", "B 4 9", "B 4 23", "A 3 8", "A 4 0", "A 5 12", "A 5 13"}
            Dim p = r.Split(" "c)
            Insert("Effect", "Kishu", p(0), "DateStart", New Date(2023, 5, CInt(p(1)), CInt(p(2)), 0, 0).ToOADate())
        Next
        Insert("Effect", "Kishu", "A", "DateStart", New Date(2023, 6, 1).ToOADate())
        Return dir
    End Function

    ''' <summary>
    ''' From the menu: May 2023 grouped by 試験名称, 集計実行; onResult runs on the result screen once
    ''' its rows are filled, then the screens close. The answers get the dialogs opened on the way.
    ''' </summary>
    Private Function Report(onResult As Action(Of frmMonthlyReportResult), ParamArray answers() As Action(Of Form, String)) As List(Of String)
        ' Xvfb has no window manager, so no form gets activated: the result screen's Activated,
        ' which starts its fill, is raised as a window manager would.
        Dim fill = Later(Of frmMonthlyReportResult)(Sub(r)
                                                        Filling?.Invoke(r)
                                                        Raise(r, "OnActivated", EventArgs.Empty)
                                                        onResult(r)
                                                        r.Command1(4).PerformClick()
                                                    End Sub)
        Return OnCondition(Sub(c)
                               c.DateTimePicker1.Value = New Date(2023, 5, 20)
                               c.Check1(0).CheckState = CheckState.Checked
                               c.Command1(3).PerformClick()
                           End Sub, {fill}.Concat(answers).ToArray())
    End Function

    ''' <summary>Opens the condition screen from the menu, runs drive on it, then closes it.</summary>
    Private Shared Function OnCondition(drive As Action(Of frmMonthlyReportCondition), ParamArray answers() As Action(Of Form, String)) As List(Of String)
        Return FromMenu(3, {Later(Of frmMonthlyReportCondition)(Sub(c)
                                                                   drive(c)
                                                                   c.Command1(0).PerformClick()
                                                               End Sub)}.Concat(answers).ToArray())
    End Function

    ''' <summary>The grid's rows as text: the cells up to day 5, joined by commas.</summary>
    Private Shared Function Grid(r As frmMonthlyReportResult) As List(Of String)
        Return Enumerable.Range(0, r.vaSpread1.RowCount).Select(Function(i) String.Join(",", Enumerable.Range(0, 7).Select(Function(c) r.vaSpread1(c, i).Value))).ToList()
    End Function

    ''' <summary>
    ''' Answers mono's file dialog (FileAnswer) in the dialog's own loop (Later). Mono shows the same
    ''' dialog form again for a second use of a dialog, which Answer then no longer sees.
    ''' </summary>
    Private Shared Function LaterFile(file As String, button As String) As Action(Of Form, String)
        Return Later(Of Form)(Sub(f) FileAnswer(file, button)(f, f.Text))
    End Function
End Class
