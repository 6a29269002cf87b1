Imports System.Reflection

''' <summary>
''' Record search: frmEffectSearchCondition opened from the menu, its date dialog and
''' criteria files, and frmSearchResult's count, fill, stop, sort and CSV files.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' Only Kishu A on 2024/03/02 to 03/04 is wanted, with the two dates chosen in the date dialog.
    ''' </summary>
    <Fact>
    Public Sub SearchForOneKishuAndDaysPickedInTheDialogShowsTheMatchingRecords()
        Records()
        Dim rows As List(Of String) = Nothing
        OnSearchScreen(Sub(esc)
                           Tick(esc.Check1(0)) : esc.Text1(0).Text = "A"
                           Tick(esc.Check1(6)) : Tick(esc.Check2(6))
                           ' The answer is queued before the click, because the click opens the
                           ' date dialog and waits until it closes.
                           Answer(PickDate(#3/2/2024#))
                           Raise(esc.Text1(6), "OnClick", EventArgs.Empty)
                           Answer(PickDate(#3/4/2024#))
                           Raise(esc.Text2(6), "OnClick", EventArgs.Empty)
                           ' The disp_item fields 0, 4 and 5 give the columns 試験名称, 素子No. and 試験日.
                           Columns(esc, 0, 4, 5)
                           Search(esc, Sub(sr) rows = Shown(sr))
                       End Sub)
        ' Two A records a day over three days give six rows. Shown drops the finished status, so
        ' no status line follows.
        Assert.Equal({"試験名称|素子No.|試験日",
                      "A|21|24/03/02 09:01", "A|22|24/03/02 09:02", "A|31|24/03/03 09:01",
                      "A|32|24/03/03 09:02", "A|41|24/03/04 09:01", "A|42|24/03/04 09:02"}, rows)
    End Sub

    <Fact>
    Public Sub DateDialogOpensOnTheBoxDateAndCancelLeavesTheBox()
        NewDatabase()
        Dim opened As New List(Of Date)
        Dim boxes As New List(Of String)
        OnSearchScreen(Sub(esc)
                           Tick(esc.Check1(6))
                           esc.Text1(6).Text = "2024/03/05"
                           Answer(Sub(f, t)
                                      ' The dialog's calendar must open on the date already in the
                                      ' box: 03/05 the first time, and 03/06 after it was picked.
                                      opened.Add(DirectCast(f, frmMeasureDaySelect).MonthCalendar1.SelectionStart)
                                      PickDate(#3/6/2024#)(f, t)
                                  End Sub)
                           Raise(esc.Text1(6), "OnClick", EventArgs.Empty)
                           boxes.Add(esc.Text1(6).Text)
                           Answer(Sub(f, t)
                                      opened.Add(DirectCast(f, frmMeasureDaySelect).MonthCalendar1.SelectionStart)
                                      DirectCast(f, frmMeasureDaySelect).cmdCancel.PerformClick()
                                  End Sub)
                           Raise(esc.Text1(6), "OnClick", EventArgs.Empty)
                           boxes.Add(esc.Text1(6).Text)
                           ' After Cancel the box keeps 2024/03/06, and frmMeasureDaySelect_date
                           ' is left empty.
                           boxes.Add(frmMeasureDaySelect_date)
                       End Sub)
        Assert.Equal({#3/5/2024#, #3/6/2024#}, opened)
        Assert.Equal({"2024/03/06", "2024/03/06", ""}, boxes)
    End Sub

    <Fact>
    Public Sub RowsEnableAndClearTheirBoxesAndTheCountShowsTheColumns()
        NewDatabase()
        Dim seen As New List(Of Boolean)
        OnSearchScreen(Sub(esc)
                           ' Check1 and Check2 of a row enable its lower and upper boxes. Check3
                           ' enables the numeric row's field choice (Combo2) and its value box.
                           Tick(esc.Check1(3)) : Tick(esc.Check2(3))
                           esc.Text1(3).Text = "1" : esc.Text2(3).Text = "2"
                           Tick(esc.Check3(0))
                           esc.Combo2(0).SelectedIndex = 1 : esc.Text3(0).Text = "5"
                           seen.AddRange({esc.Text1(3).Enabled, esc.Text2(3).Enabled, esc.Combo2(0).Enabled, esc.Text3(0).Enabled})
                           ' Unticking a row disables its boxes, clears their texts and unticks
                           ' its upper check. The numeric row likewise loses its field choice and
                           ' value.
                           esc.Check1(3).CheckState = CheckState.Unchecked
                           esc.Check3(0).CheckState = CheckState.Unchecked
                           seen.AddRange({esc.Text1(3).Enabled, esc.Text1(3).Text <> "", esc.Text2(3).Text <> "", esc.Check2(3).Checked,
                                          esc.Combo2(0).SelectedIndex <> -1, esc.Text3(0).Text <> ""})
                           ' Combo4(0) index 2 means three display columns, so Combo3(2) is
                           ' visible and Combo3(3) is not.
                           esc.Combo4(0).SelectedIndex = 2
                           seen.AddRange({esc.Combo3(2).Visible, esc.Combo3(3).Visible})
                       End Sub)
        Assert.Equal({True, True, True, True, False, False, False, False, False, False, True, False}, seen)
    End Sub

    <Fact>
    Public Sub CriteriaSavedToAFileComeBackOnAFreshScreen()
        Dim file = Path.Combine(NewDatabase(), "cond.SVMJ")
        Dim saved As List(Of String) = Nothing, loaded As List(Of String) = Nothing
        OnSearchScreen(Sub(esc)
                           Tick(esc.Check1(0)) : esc.Text1(0).Text = "A"
                           Tick(esc.Check1(3)) : Tick(esc.Check2(3)) : esc.Text1(3).Text = "9" : esc.Text2(3).Text = "10"
                           Tick(esc.Check1(7)) : esc.Combo1(7).SelectedIndex = 2
                           Tick(esc.Check3(1)) : esc.Combo2(1).SelectedIndex = 1 : esc.Text3(1).Text = "1.5"
                           Columns(esc, 0, 5)
                           saved = State(esc)
                           Answer(FileAnswer(file, "Save"))
                           esc.Command1(2).PerformClick()
                       End Sub)
        OnSearchScreen(Sub(esc)
                           Answer(FileAnswer(file, "Open"))
                           esc.Command1(1).PerformClick()
                           loaded = State(esc)
                       End Sub)
        ' The criteria file has 72 lines. Read back on a fresh screen, it restores every check,
        ' text and choice that State collects.
        Assert.Equal(72, IO.File.ReadAllLines(file).Length)
        Assert.Equal(saved, loaded)
    End Sub

    <Fact>
    Public Sub CriteriaFilesThatCannotBeWrittenOrReadAreTold()
        Dim bad = Path.Combine(NewDatabase(), "bad.SVMJ")
        IO.File.WriteAllText(bad, "x" & vbCrLf)
        Dim seen As List(Of String) = Nothing
        ' /proc cannot be written, and a one-line file cannot be read as criteria, so each attempt
        ' ends in an error message.
        OnSearchScreen(Sub(esc) seen = FileErrors(esc.Command1(2), "/proc/cond.SVMJ", esc.Command1(1), bad))
        Assert.Equal({"ファイル書込 /proc/cond.SVMJ でエラーが発生しました", "ファイル読込 " & bad & " でエラーが発生しました"}, seen)
    End Sub

    <Fact>
    Public Sub AboveTheCautionTheSearchAsksAndStopEndsTheFilling()
        Records()
        ' Kishu B has 10 records, above the caution of 5, so each search first asks whether to go
        ' on with [10]件.
        ConnectPreset.search_caution = 5
        Dim texts As New List(Of String)
        Dim refused As List(Of String) = Nothing, stopped As List(Of String) = Nothing
        OnSearchScreen(Sub(esc)
                           Tick(esc.Check1(0)) : esc.Text1(0).Text = "B"
                           Columns(esc, 4)
                           texts.AddRange(Search(esc, Sub(sr) refused = Shown(sr), Click("No")))
                           ' The stop click on the result screen is posted before Yes is clicked,
                           ' so it runs once the fill has begun. The test expects exactly one row
                           ' (SosiSNo 11) to be filled.
                           texts.AddRange(Search(esc, Sub(sr) stopped = Shown(sr),
                                                 Sub(f, t)
                                                     Dim sr = Application.OpenForms.OfType(Of frmSearchResult)().First()
                                                     sr.BeginInvoke(New Action(Sub() sr.Command1(1).PerformClick()))
                                                     Click("Yes")(f, t)
                                                 End Sub))
                       End Sub)
        Assert.Equal(2, texts.Where(Function(t) t.Contains("[10]件")).Count)
        ' Answering No leaves the grid empty, and the status tells why the search ended.
        Assert.Equal({"素子No.", "結果レコード件数判断で中止"}, refused)
        Assert.Equal({"素子No.", "11", "検索中に中断指示"}, stopped)
    End Sub

    <Fact>
    Public Sub HeaderClickSortsTheRows()
        Records()
        Dim rows As List(Of String) = Nothing
        OnSearchScreen(Sub(esc)
                           ' SosiSNo 12 is record n = 2 of day 1. A's Vs is 1 + 0.2 = 1.2, and B's
                           ' is 1 + 0.1 = 1.1.
                           Tick(esc.Check1(5)) : esc.Text1(5).Text = "12"
                           Columns(esc, 0, 8)
                           Search(esc, Sub(sr)
                                           ' A click on the 制限電圧値 header puts B's 1.10 before A's
                                           ' 1.20.
                                           HeaderClick(sr.vaSpread1, 1)
                                           rows = Shown(sr)
                                       End Sub)
                       End Sub)
        Assert.Equal({"試験名称|制限電圧値", "B|1.10", "A|1.20"}, rows)
    End Sub

    <Fact>
    Public Sub CsvSaveWritesTheRowsAndItsBackupAndAppendAddsThem()
        Dim dir = Records()
        Dim csv = Path.Combine(dir, "out.CSV")
        Dim afterSave As String() = Nothing
        Dim told As String = Nothing
        OnSearchScreen(Sub(esc)
                           ' SosiSNo 52 matches one record of A and one of B on day 5.
                           Tick(esc.Check1(5)) : esc.Text1(5).Text = "52"
                           Columns(esc, 0, 4)
                           Search(esc, Sub(sr)
                                           Answer(FileAnswer(csv, "Save"))
                                           sr.Command1(2).PerformClick()
                                           afterSave = IO.File.ReadAllLines(csv)
                                           ' Appending raises the overwrite question, which is
                                           ' answered OK. The header and both rows are then
                                           ' written after the saved lines, so the file holds them
                                           ' twice.
                                           Answer(FileAnswer(csv, "Save", Click("OK")))
                                           sr.Command1(3).PerformClick()
                                           told = BackupLabel()
                                       End Sub)
                       End Sub)
        Dim rows = {"""試験名称"",""素子No.""", """A"",52", """B"",52"}
        Assert.Equal(rows, afterSave)
        Assert.Equal(rows.Concat(rows), IO.File.ReadAllLines(csv))
        Assert.True(IO.File.Exists(Path.Combine(dir, "backup", "out.CSV")))
        Assert.StartsWith("CSVバックアップ完了", told)
    End Sub

    ' A bound grid holds a database null in an empty cell: the rows end there as at an empty one
    ' (a write error would wait in its message until the run times out).
    <Fact>
    Public Sub CsvSaveEndsAtAFirstCellThatHoldsADatabaseNull()
        Dim csv = Path.Combine(NewDatabase(), "null.CSV")
        RunUI(Sub()
                  Dim grid As New VBCommon.Control.Grid.CsDataGridView
                  grid.Columns.Add("a", "A")
                  grid.Columns.Add("b", "B")
                  grid.Rows.Add("x", "1")
                  grid.Rows.Add(DBNull.Value, "2")
                  save_spread_datas(grid, csv, True, True, False)
              End Sub)
        ' Only the header and the first row are written. The row whose first cell is DBNull ends
        ' the output.
        Assert.Equal({"""A"",""B""", """x"",""1"""}, IO.File.ReadAllLines(csv))
    End Sub

    <Fact>
    Public Sub SearchIsRefusedWithoutCriteriaOrWithAReversedRange()
        NewDatabase()
        Dim answered As New List(Of List(Of String))
        OnSearchScreen(Sub(esc)
                           Columns(esc, 0)
                           ' With a display column chosen but no condition ticked, the search is
                           ' refused first.
                           answered.Add(Answer(Click("OK")))
                           esc.Command1(3).PerformClick()
                           Tick(esc.Check1(8)) : esc.Text1(8).Text = "3"
                           answered.Add(Answer(Click("No")))
                           esc.Command1(3).PerformClick()
                           ' A lower 素子No. of 20 above an upper of 3 is refused as a reversed
                           ' range.
                           Tick(esc.Check1(5)) : Tick(esc.Check2(5)) : esc.Text1(5).Text = "20" : esc.Text2(5).Text = "3"
                           answered.Add(Answer(Click("OK")))
                           esc.Command1(3).PerformClick()
                           esc.Text2(5).Text = "30"
                           ' Month 13 and day 45 make the upper date invalid, while the range
                           ' itself is already fixed with 30.
                           Tick(esc.Check1(6)) : Tick(esc.Check2(6)) : esc.Text1(6).Text = "2024/03/01" : esc.Text2(6).Text = "2024/13/45"
                           answered.Add(Answer(Click("OK")))
                           esc.Command1(3).PerformClick()
                       End Sub)
        ' Each Answer returns its own list, so the first text of each is the message for that
        ' search attempt.
        Dim seen = answered.Select(Function(a) a(0)).ToList()
        Assert.Equal(4, seen.Count)
        Assert.Equal("どれかの検索条件を設定して下さい。", seen(0))
        Assert.StartsWith("検索条件で、一般条件が入力されていません。", seen(1))
        Assert.Equal("素子No.の条件で、下限と上限が逆転しています。", seen(2))
        Assert.Equal("試験日の条件で、日付が正しくありません。", seen(3))
    End Sub

    <Fact>
    Public Sub LotTestAndNumericRangesCompareAsNumbers()
        Records()
        Dim rows As List(Of String) = Nothing
        OnSearchScreen(Sub(esc)
                           ' LotTest 9 to 10 must compare as numbers, because as text "9" sorts
                           ' above "10". The numeric range matches days 2 and 3 (LotTest day + 7).
                           Tick(esc.Check1(3)) : Tick(esc.Check2(3)) : esc.Text1(3).Text = "9" : esc.Text2(3).Text = "10"
                           Tick(esc.Check3(0)) : Tick(esc.Check4(0)) : esc.Combo2(0).SelectedIndex = 1
                           ' On days 2 and 3 the Vs values are 2.1, 2.2, 3.1 and 3.2. The range
                           ' 2.15 to 3.1 keeps 2.2 and 3.1 for each Kishu, so four rows remain.
                           esc.Text3(0).Text = "2.15" : esc.Text4(0).Text = "3.1"
                           Columns(esc, 0, 3, 8)
                           Search(esc, Sub(sr) rows = Shown(sr))
                       End Sub)
        Assert.Equal({"試験名称|試験ﾛｯﾄ|制限電圧値", "A|9|2.20", "A|10|3.10", "B|9|2.20", "B|10|3.10"}, rows)
    End Sub

    ' Kishu A (print PA) and B (PB), two records a day from 2024/03/01 to 03/05, n = 1, 2: A at
    ' 9:0n and B at 10:0n, LotTest day + 7, SosiSNo day * 10 + n, Vs day + n / 10 for A and for B
    ' the other way round (n = 1 gets 0.2).
    Private Shared Function Records() As String
        Dim dir = NewDatabase()
        For day = 1 To 5
            For n = 1 To 2
                ' n / 10 is a Double division, so A's Vs on day 3 is 3.1 for n = 1 and 3.2 for n =
                ' 2.
                Insert("Effect", "Kishu", "A", "KishuPrint", "PA", "LotTest", day + 7, "SosiSNo", day * 10 + n, "Vs", day + n / 10, "DateStart", New Date(2024, 3, day, 9, n, 0).ToOADate())
                ' B's tenths run the other way: n = 1 gets 0.2 and n = 2 gets 0.1.
                Insert("Effect", "Kishu", "B", "KishuPrint", "PB", "LotTest", day + 7, "SosiSNo", day * 10 + n, "Vs", day + (3 - n) / 10, "DateStart", New Date(2024, 3, day, 10, n, 0).ToOADate())
            Next
        Next
        Return dir
    End Function

    ' Opens the search screen from the menu, runs job on it, then closes it.
    Private Shared Sub OnSearchScreen(job As Action(Of frmEffectSearchCondition))
        OnScreen(1, job, Sub(esc) esc.Command1(0).PerformClick())
    End Sub

    ' Runs the search; once the result screen has ended its search, job runs on it and the screen
    ' is closed. The MsgBoxes on the way get the answers in order. Returns the texts seen.
    Private Shared Function Search(esc As frmEffectSearchCondition, job As Action(Of frmSearchResult), ParamArray answers() As Action(Of Form, String)) As List(Of String)
        Dim queue As New Queue(Of Action(Of Form, String))(answers)
        ' Now_on_search is a private field of frmSearchResult. It is read by reflection to tell
        ' when a search is still running.
        Dim nowOnSearch = GetType(frmSearchResult).GetField("Now_on_search", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim either As Action(Of Form, String) =
            Sub(f, t)
                ' Each form Answer sees is either a message box, which takes the next queued
                ' answer in order, or the result screen.
                Dim sr = TryCast(f, frmSearchResult)
                If sr Is Nothing Then
                    queue.Dequeue()(f, t)
                    Return
                End If
                ' The timer checks every 100 ms. It waits until Command1(0) is disabled and
                ' Now_on_search is 0, then runs job and closes the screen with Command1(4).
                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, Sub()
                                           If sr.Command1(0).Enabled OrElse CInt(nowOnSearch.GetValue(sr)) <> 0 Then Return
                                           timer.Stop()
                                           job(sr)
                                           sr.Command1(4).PerformClick()
                                       End Sub
                timer.Start()
            End Sub
        ' One handler is given for each message box answer, plus one more for the result screen.
        Dim seen = Answer(Enumerable.Repeat(either, answers.Length + 1).ToArray())
        esc.Command1(3).PerformClick()
        Return seen
    End Function

    ' The header line and the filled rows of the result grid (cells joined by "|"), then the status.
    Private Shared Function Shown(sr As frmSearchResult) As List(Of String)
        Dim list As New List(Of String) From {GridHeader(sr.vaSpread1)}
        ' A row of empty cells joins to bars only, so TakeWhile stops at the first row that was
        ' never filled.
        list.AddRange(Enumerable.Range(0, sr.vaSpread1.RowCount).Select(Function(r) GridRow(sr.vaSpread1, r)).TakeWhile(Function(s) s.Trim("|"c) <> ""))
        list.Add(sr.Label2(0).Text)
        ' The normal finished status is dropped, so only a stop or refusal leaves a status line.
        list.Remove("レコードデータ取得完了")
        Return list
    End Function

    Private Shared Sub Tick(box As CheckBox)
        box.CheckState = CheckState.Checked
    End Sub

    ' Chooses as many display columns as fields are given, with these disp_item fields.
    Private Shared Sub Columns(esc As frmEffectSearchCondition, ParamArray fields() As Integer)
        ' Combo4's index is the column count minus one, so three fields select index 2.
        esc.Combo4(0).SelectedIndex = fields.Length - 1
        For i = 0 To fields.Length - 1
            esc.Combo3(i).SelectedIndex = fields(i)
        Next
    End Sub

    ' Each check state, text and list choice of the screen, in order.
    Private Shared Function State(esc As frmEffectSearchCondition) As List(Of String)
        ' The order of the controls fixes the order of the list, so two screens compare entry by
        ' entry.
        Return Inputs(esc.Check1, esc.Check2, esc.Check3, esc.Check4, esc.Text1, esc.Text2, esc.Text3, esc.Text4, esc.Combo1, esc.Combo2, esc.Combo3, esc.Combo4)
    End Function
End Class
