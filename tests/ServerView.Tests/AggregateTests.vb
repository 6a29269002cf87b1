''' <summary>
''' The aggregation (frmEffectAggregateCondition, opened from the menu) and its groups in
''' frmSearchResult. Kishu K1 has lot 1 (3 records) and lot 2 (2 records); K2 has one record.
''' </summary>
Public Class AggregateTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts from a fresh database holding
    ''' these six Effect records.
    ''' </summary>
    Public Sub New()
        NewDatabase()
        For Each r In {({"K1", 1, 10.5, 5.0}), ({"K1", 1, 11.25, 6.0}), ({"K1", 1, 12.0, 7.0}), ({"K1", 2, 20.0, 8.0}), ({"K1", 2, 21.0, 9.5}), ({"K2", 1, 99.0, 1.0})}
            ' Each row is Kishu, LotTest, Vs and VdR in that order. DelivNo comes out as lot*2-1,
            ' so lot 1 records get 1 and lot 2 records get 3. Lot 2 starts one day after lot 1,
            ' stored as an OLE Automation date number.
            Insert("Effect", "Kishu", r(0), "LotTest", r(1), "Vs", r(2), "VdR", r(3), "SosiSNo", 1, "DelivNo", r(1) * 2 - 1,
                   "DateStart", If(r(1) = 2, #2024-03-21 10:00#, #2024-03-20 10:00#).ToOADate)
        Next
    End Sub

    <Fact>
    Public Sub LotAggregationShowsOneRowPerLotWithTheFiguresOfItsRecords()
        Dim rows As List(Of String) = Nothing
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          rows = Run(frm)
                      End Sub)
        ' Lot 1: Vs 10.5, 11.25, 12 and VdR 5, 6, 7; lot 2: Vs 20, 21 and VdR 8, 9.5.
        Dim sd1 = Math.Sqrt(((5 - 6) ^ 2 + 0 + (7 - 6) ^ 2) / 3)
        ' Lot 1's Vs mean is 33.75/3 = 11.25 and lot 2's is 41/2 = 20.50, both shown to two
        ' places. sd1 is sqrt(2/3) ≈ 0.8165, and lot 2's VdR values 8 and 9.5 lie 0.75 either side
        ' of 8.75, giving 0.7500. K2 is absent because of the 試験名称 = K1 filter.
        Assert.Equal({"試験名称|試験ﾛｯﾄ|個数|制限電圧値:平均|制限電圧値:最大値|動作電圧 rms値:標準偏差",
                      "K1|1|3|11.25|12.00|" & sd1.ToString("0.0000"),
                      "K1|2|2|20.50|21.00|0.7500"}, rows)
    End Sub

    <Fact>
    Public Sub ASecondRunShowsItsOwnGroups()
        Dim first As List(Of String) = Nothing, second As List(Of String) = Nothing
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          first = Run(frm)
                          ' Dropping the 試験ﾛｯﾄ basis leaves one group per 試験名称, and Combo4(0) at
                          ' index 0 keeps only the first value column.
                          frm.Check3(1).CheckState = CheckState.Unchecked
                          frm.Combo4(0).SelectedIndex = 0
                          second = Run(frm)
                      End Sub)
        Assert.Equal(3, first.Count)
        ' 14.95 is the mean Vs of all five K1 records, 74.75 / 5, so nothing of the first run's
        ' groups carries into the second.
        Assert.Equal({"試験名称|個数|制限電圧値:平均", "K1|5|14.95"}, second)
    End Sub

    <Fact>
    Public Sub FilterRowsEnableAndClearTheirBoxesAndNarrowTheRecords()
        Dim rows As List(Of String) = Nothing
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          ' Checking both ends of filter row 3 enables its two boxes; unchecking
                          ' the first end then empties and disables both and unchecks the second.
                          frm.Check1(3).CheckState = CheckState.Checked
                          frm.Check2(3).CheckState = CheckState.Checked
                          Assert.True(frm.Text1(3).Enabled AndAlso frm.Text2(3).Enabled)
                          frm.Text1(3).Text = "1"
                          frm.Text2(3).Text = "2"
                          frm.Check1(3).CheckState = CheckState.Unchecked
                          Assert.Equal("||False|False|Unchecked", String.Join("|", frm.Text1(3).Text, frm.Text2(3).Text, frm.Text1(3).Enabled, frm.Text2(3).Enabled, frm.Check2(3).CheckState))
                          ' With Combo4(0) at index 2, only value rows 0 to 2 are visible, so row
                          ' 3's combos stay hidden.
                          Assert.Equal({True, True, False}, {frm.Combo3(2).Visible, frm.Combo5(2).Visible, frm.Combo3(3).Visible})
                          frm.Check1(6).CheckState = CheckState.Checked
                          ' The date answer is queued before the click on Text1(6), since that
                          ' click brings up the picker; the picked date comes back in the box as
                          ' yyyy/MM/dd.
                          Answer(PickDate(#2024-03-21#))
                          Raise(frm.Text1(6), "OnClick", EventArgs.Empty)
                          Assert.Equal("2024/03/21", frm.Text1(6).Text)
                          rows = Run(frm)
                          ' Unchecking a basis resets its item combo to no selection and disables
                          ' it.
                          frm.Check3(1).CheckState = CheckState.Unchecked
                          Assert.Equal(-1, frm.Combo2(1).SelectedIndex)
                          Assert.False(frm.Combo2(1).Enabled)
                      End Sub)
        ' Row 3's filter was cleared before the run, so only the date filter acts, and only lot
        ' 2's records carry the picked day.
        Assert.Equal({"K1|2|2|20.50|21.00|0.7500"}, rows.Skip(1))
    End Sub

    <Fact>
    Public Sub SavedCriteriaComeBackWhenLoaded()
        Dim file = Path.Combine(APP_PATH, "lots.SVMS")
        Dim saved As List(Of String) = Nothing, loaded As List(Of String) = Nothing
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          frm.Check1(6).CheckState = CheckState.Checked
                          frm.Check2(6).CheckState = CheckState.Checked
                          frm.Text1(6).Text = "2024/03/01"
                          frm.Text2(6).Text = "2024/03/31"
                          frm.Check1(7).CheckState = CheckState.Checked
                          frm.Combo1(7).SelectedIndex = 2
                          ' State is taken before saving so it can be compared with what a newly
                          ' opened form reads back from the file.
                          saved = State(frm)
                          Answer(FileAnswer(file, "Save"))
                          frm.Command1(2).PerformClick()
                      End Sub)
        Assert.Equal(67, IO.File.ReadAllLines(file).Length)
        ' This opens a second form instance, so equal states show that every input State reads
        ' survives the save and the load.
        WithAggregate(Sub(frm)
                          Answer(FileAnswer(file, "Open"))
                          frm.Command1(1).PerformClick()
                          loaded = State(frm)
                      End Sub)
        Assert.Equal(saved, loaded)
    End Sub

    <Fact>
    Public Sub CriteriaFilesThatCannotBeWrittenOrReadAreTold()
        Dim bad = Path.Combine(APP_PATH, "bad.SVMS")
        ' bad.SVMS holds the single line x, which the load rejects; no file can be created under
        ' /proc on Linux, so the save fails.
        IO.File.WriteAllText(bad, "x" & vbCrLf)
        Dim seen As List(Of String) = Nothing
        WithAggregate(Sub(frm) seen = FileErrors(frm.Command1(2), "/proc/lots.SVMS", frm.Command1(1), bad))
        Assert.Equal({"ファイル書込 /proc/lots.SVMS でエラーが発生しました", "ファイル読込 " & bad & " でエラーが発生しました"}, seen)
    End Sub

    <Fact>
    Public Sub RunIsRefusedWithoutABasisOrWithAnAverageOfTextOrANonDate()
        Dim seen As List(Of String) = Nothing
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          ' Item 0 of Combo3 is a text item, so the 平均 already chosen in Combo5(0)
                          ' is refused.
                          frm.Combo3(0).SelectedIndex = 0
                          ' Three OK answers are queued up front, one per refusal; no click here
                          ' opens frmSearchResult, so no Result answer is needed.
                          seen = Answer(Click("OK"), Click("OK"), Click("OK"))
                          frm.Command1(3).PerformClick()
                          ' Restoring the numeric item removes the first refusal, so the next
                          ' click fails only on the missing basis.
                          frm.Combo3(0).SelectedIndex = 8
                          frm.Check3(0).CheckState = CheckState.Unchecked
                          frm.Check3(1).CheckState = CheckState.Unchecked
                          frm.Command1(3).PerformClick()
                          frm.Check1(6).CheckState = CheckState.Checked
                          ' Month 13 and day 45 make this an invalid date.
                          frm.Text1(6).Text = "2024/13/45"
                          frm.Command1(3).PerformClick()
                      End Sub)
        Assert.Equal({"文字列データでは演算出来ない集計方法です。文字列では 個数、最大、最小のみ可能です。", "集計基準を、どれか１つは選択して下さい。", "試験日の条件で、日付が正しくありません。"}, seen)
    End Sub

    <Fact>
    Public Sub OnlyTheLastRowsAskFirstAndRunOnlyAfterYes()
        Dim seen As List(Of String) = Nothing
        Dim rows As List(Of String) = Nothing
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          frm.Check1(0).CheckState = CheckState.Unchecked
                          frm.Check1(9).CheckState = CheckState.Checked
                          frm.Text1(9).Text = "3"
                          rows = New List(Of String)
                          ' With the 試験名称 filter off and only row 9 set, each click asks first: No
                          ' on the first click cancels the run, leaving rows empty, and Yes on the
                          ' second lets it run.
                          seen = Answer(Click("No"), Click("Yes"), Result(rows))
                          frm.Command1(3).PerformClick()
                          Assert.Empty(rows)
                          frm.Command1(3).PerformClick()
                      End Sub)
        Assert.StartsWith("検索条件で、一般条件が入力されていません。", seen(0))
        Assert.Equal(seen(0), seen(1))
        ' Of the inserted records only K1's lot 2 has DelivNo 3, which fits the single group
        ' expected.
        Assert.Equal({"K1|2|2|20.50|21.00|0.7500"}, rows.Skip(1))
    End Sub

    <Fact>
    Public Sub GroupsAreSavedAsCsv()
        Dim file = Path.Combine(APP_PATH, "lots.CSV")
        WithAggregate(Sub(frm)
                          SetLotAggregation(frm)
                          Run(frm, Sub(sr)
                                       ' Leaving the grid for the button ends the edit of its current cell.
                                       sr.vaSpread1.EndEdit()
                                       Answer(FileAnswer(file, "Save"))
                                       sr.Command1(2).PerformClick()
                                   End Sub)
                      End Sub)
        ' In the CSV text is quoted and numbers lose padding zeros, so 12.00 becomes 12, 20.50
        ' becomes 20.5 and 0.7500 becomes 0.75.
        Assert.Equal({"""試験名称"",""試験ﾛｯﾄ"",""個数"",""制限電圧値:平均"",""制限電圧値:最大値"",""動作電圧 rms値:標準偏差""",
                      """K1"",1,3,11.25,12,0.8165", """K1"",2,2,20.5,21,0.75"}, IO.File.ReadAllLines(file))
    End Sub

    ''' <summary>Opens the aggregation from the menu, runs the job on it once it is shown, then closes it with 閉じる.</summary>
    Private Sub WithAggregate(job As Action(Of frmEffectAggregateCondition))
        OnScreen(2, job, Sub(frm) frm.Command1(0).PerformClick())
    End Sub

    ''' <summary>試験名称 = K1, grouped by 試験名称 and 試験ロット, columns Vs:平均, Vs:最大値, VdR:標準偏差.</summary>
    Private Sub SetLotAggregation(frm As frmEffectAggregateCondition)
        frm.Check1(0).CheckState = CheckState.Checked
        frm.Text1(0).Text = "K1"
        ' Pairs of basis row and Combo2 index; by the expected headers, index 0 is 試験名称 and index
        ' 3 is 試験ﾛｯﾄ.
        For Each b In {({0, 0}), ({1, 3})}
            frm.Check3(b(0)).CheckState = CheckState.Checked
            frm.Combo2(b(0)).SelectedIndex = b(1)
        Next
        ' Index 2 makes value rows 0 to 2 visible and used.
        frm.Combo4(0).SelectedIndex = 2
        ' Triples of value row, Combo3 item and Combo5 method. By the headers, item 8 is 制限電圧値 and
        ' 11 is 動作電圧 rms値; method 3 is 平均, 1 is 最大値 and 4 is 標準偏差.
        For Each c In {({0, 8, 3}), ({1, 8, 1}), ({2, 11, 4})}
            frm.Combo3(c(0)).SelectedIndex = c(1)
            frm.Combo5(c(0)).SelectedIndex = c(2)
        Next
    End Sub

    ''' <summary>Every check state, text and combo index of the criteria.</summary>
    Private Function State(frm As frmEffectAggregateCondition) As List(Of String)
        Return Inputs(frm.Check1, frm.Check2, frm.Check3, frm.Text1, frm.Text2, frm.Combo1, frm.Combo2, frm.Combo3, frm.Combo4, frm.Combo5)
    End Function

    ''' <summary>Clicks 集計実行 and returns what Result reads.</summary>
    Private Function Run(frm As frmEffectAggregateCondition, Optional more As Action(Of frmSearchResult) = Nothing) As List(Of String)
        Dim rows As New List(Of String)
        ' The answer is queued before the click because the click brings up frmSearchResult; rows
        ' is filled only by that answer, so it stays empty when the run is refused.
        Answer(Result(rows, more))
        frm.Command1(3).PerformClick()
        Return rows
    End Function

    ''' <summary>An answer for frmSearchResult: once filled, adds its header and rows (cells joined with "|") to rows, runs more, then closes it.</summary>
    Private Function Result(rows As List(Of String), Optional more As Action(Of frmSearchResult) = Nothing) As Action(Of Form, String)
        Return WhenFilled(Sub(sr)
                              rows.Add(GridHeader(sr.vaSpread1))
                              ' The row count is read from Label2(2), not from the grid, so the
                              ' label must hold a whole number for CInt.
                              For r = 0 To CInt(sr.Label2(2).Text) - 1
                                  rows.Add(GridRow(sr.vaSpread1, r))
                              Next
                              more?.Invoke(sr)
                          End Sub)
    End Function
End Class
