''' <summary>
''' The lot list (frmEffectList) opened from the menu: lot summary, month choice, records of a lot,
''' timestamps, delete and the row buttons. Two lots lie within the last two months (A: 3 records,
''' B: 2 records) and one (C) on the first day of the month three months back.
''' </summary>
Public Class EffectListTests

    ''' <summary>
    ''' Three days before today at 10:00, so lot A always falls inside the two-month window the list
    ''' opens on.
    ''' </summary>
    Private ReadOnly Recent As Date = Today.AddDays(-3).AddHours(10)
    Private ReadOnly Earlier As Date = Today.AddDays(-40).AddHours(9)
    ''' <summary>
    ''' DateSerial carries a month of zero or below back into the year before, so in February Month
    ''' - 3 = -1 gives 1 November of the last year.
    ''' </summary>
    Private ReadOnly ThreeMonthsBack As Date = DateSerial(Now.Year, Now.Month - 3, 1).AddHours(8)

    ''' <summary>
    ''' Each test gets a new database with lot A (LotMaker M1), lot B (M2) and lot C (M3).
    ''' </summary>
    Public Sub New()
        NewDatabase()
        ' Lot A has SosiSNo 1 to 3, and its timestamps are n, n + 10, n + 20 and n + 30 minutes
        ' after Recent. Record 2 has DateExit 0, which the date display shows as ----.
        For n = 1 To 3
            Insert("Effect", "Kishu", "K1", "KishuPrint", "P1", "LotMaker", "M1", "LotTest", 1, "Sk2Use", 1, "SosiSNo", n,
                   "DateStart", Recent.AddMinutes(n).ToOADate, "VsDate", Recent.AddMinutes(n + 10).ToOADate,
                   "VdDate", Recent.AddMinutes(n + 20).ToOADate, "DateExit", If(n = 2, 0, Recent.AddMinutes(n + 30).ToOADate),
                   "VsUpdateVer", 1, "VdUpdateVer", 2)
        Next
        ' Lot B sets only DateStart, so its version columns in the lot row stay empty.
        For n = 1 To 2
            Insert("Effect", "Kishu", "K1", "KishuPrint", "P1", "LotMaker", "M2", "LotTest", 2, "Sk2Use", 0, "SosiSNo", n, "DateStart", Earlier.ToOADate)
        Next
        Insert("Effect", "Kishu", "K2", "KishuPrint", "P2", "LotMaker", "M3", "LotTest", 3, "Sk2Use", 2, "SosiSNo", 1, "DateStart", ThreeMonthsBack.ToOADate)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheLotsOfTheLastTwoMonths()
        WithList(Sub(frm)
                     ' The lot row's date is the lot's earliest DateStart: record 1 at Recent + 1
                     ' minute. The count column holds 3 for A and 2 for B. Lot C, three months
                     ' back, is left out.
                     Assert.Equal({"K1|P1|M1|1|1|1|3|" & Recent.AddMinutes(1).ToOADate & "|3|1|2", "K1|P1|M2|2|0|1|2|" & Earlier.ToOADate & "|2||"}, Rows(frm))
                     Assert.Equal("過去２ヶ月間", frm.Label1(1).Text)
                     ' Command1(1), the delete button, stays hidden in the lot view for an
                     ' ordinary user. SuperUserDeletesExactlyTheSelectedLot shows it for a super
                     ' user.
                     Assert.False(frm.Command1(1).Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub MonthChoiceShowsThatMonthAndCancelKeepsTheList()
        WithList(Sub(frm)
                     ' Cancelling the month dialog must leave the two opening lots in place.
                     Answer(Click("キャンセル"))
                     frm.Command1(3).PerformClick()
                     Assert.Equal(2, frm.fpSpread1.RowCount)
                     ' A lot at the very start of the next month stays out of the chosen month.
                     Insert("Effect", "Kishu", "K3", "LotMaker", "M4", "LotTest", 4, "SosiSNo", 1, "DateStart", ThreeMonthsBack.Date.AddMonths(1).ToOADate)
                     ' The picker is moved back three months to reach the month of lot C before 決定
                     ' is clicked.
                     Answer(Sub(dlg, text)
                                Dim picker = dlg.Controls.OfType(Of VBCommon.Control.CsYmPicker).Single()
                                picker.Value = picker.Value.AddMonths(-3)
                                Click("決定")(dlg, text)
                            End Sub)
                     frm.Command1(3).PerformClick()
                     ' Only lot C is listed. K3, on the first of the next month, is not.
                     Assert.Equal({"K2|P2|M3|3|2|1|1|" & ThreeMonthsBack.ToOADate & "|1||"}, Rows(frm))
                     Assert.Equal(ThreeMonthsBack.ToString("yyyy年 MM月"), frm.Label1(1).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LotListShowsTheRecordsOfTheSelectedLotAndBack()
        WithList(Sub(frm)
                     ' Lot row 0 is lot A (M1), so the record view shows its three records.
                     ShowRecords(frm, 0)
                     ' The record view's headers follow EffectEntity's property names in
                     ' declaration order.
                     Assert.Equal(GetType(VBCommon.Logic.Entity.EffectEntity).GetProperties().Select(Function(p) p.Name),
                                  frm.fpSpread1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                     ' Column 4 holds SosiSNo, which lists the records 1, 2, 3.
                     Assert.Equal({"1", "2", "3"}, Enumerable.Range(0, frm.fpSpread1.RowCount).Select(Function(r) CStr(frm.fpSpread1(4, r).Value)))
                     Assert.Equal("M1", frm.fpSpread1(2, 2).Value)
                     Assert.True(frm.Command1(1).Visible)
                     ' Command1(2) both opens the records of a lot and goes back to the lot list,
                     ' where the delete button is hidden again.
                     frm.Command1(2).PerformClick()
                     Assert.Equal(2, frm.fpSpread1.RowCount)
                     Assert.False(frm.Command1(1).Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DateDisplayShowsTheSelectedRecordsTimestamps()
        Dim seen As List(Of String) = Nothing
        WithList(Sub(frm)
                     ShowRecords(frm, 0)
                     ' Row 1 is SosiSNo 2. Its DateExit is 0, so the last line shows ---- instead
                     ' of a time.
                     frm.fpSpread1.CurrentCell = frm.fpSpread1(0, 1)
                     seen = Answer(Click("OK"))
                     frm.Command1(4).PerformClick()
                 End Sub)
        Dim f = Function(m As Integer) Recent.AddMinutes(m).ToString("yyyy/MM/dd HH:mm:ss")
        ' For n = 2 the times are Recent + 2, 12 and 22 minutes: DateStart, VsDate and VdDate.
        Assert.Equal("素子連番 = 2 の処理日時" & vbCrLf & "  装置受入日時　　　　:" & f(2) & vbCrLf & "  制限電圧測定日時　　:" & f(12) & vbCrLf &
                     "  動作開始電圧測定日時:" & f(22) & vbCrLf & "  装置排出日時　　　　:----" & vbCrLf, seen.Single())
    End Sub

    <Fact>
    Public Sub SuperUserDeletesExactlyTheSelectedLot()
        AsSuperUser(Sub() WithList(Sub(frm)
                                       Assert.True(frm.Command1(1).Visible)
                                       ' Row 0 is lot A. Deleting it must remove all three of its
                                       ' records and nothing else.
                                       frm.fpSpread1.CurrentCell = frm.fpSpread1(0, 0)
                                       Answer(Click("Yes"))
                                       frm.Command1(1).PerformClick()
                                       Assert.Equal(1, frm.fpSpread1.RowCount)
                                   End Sub))
        Assert.Equal(0L, Scalar("select count(*) from Effect where LotMaker='M1'"))
        ' Of the six seeded records, lot B's two and lot C's one remain.
        Assert.Equal(3L, Scalar("select count(*) from Effect"))
    End Sub

    <Fact>
    Public Sub RecordDeleteRemovesTheSelectedRecordOnlyAfterYes()
        WithList(Sub(frm)
                     ShowRecords(frm, 0)
                     frm.fpSpread1.CurrentCell = frm.fpSpread1(0, 1)
                     ' Answering No leaves all three records. Only the later Yes deletes SosiSNo
                     ' 2, which brings the table from 6 records to 5.
                     Answer(Click("No"))
                     frm.Command1(1).PerformClick()
                     Assert.Equal(3, frm.fpSpread1.RowCount)
                     Answer(Click("Yes"))
                     frm.Command1(1).PerformClick()
                     Assert.Equal(2, frm.fpSpread1.RowCount)
                 End Sub)
        Assert.Equal(0L, Scalar("select count(*) from Effect where LotMaker='M1' and SosiSNo=2"))
        Assert.Equal(5L, Scalar("select count(*) from Effect"))
    End Sub

    <Fact>
    Public Sub RowButtonsMoveTheCurrentRowWithinTheList()
        WithList(Sub(frm)
                     ShowRecords(frm, 0)
                     Dim go = Function(b As Button)
                                  b.PerformClick()
                                  Return frm.fpSpread1.CurrentCell.RowIndex
                              End Function
                     ' With three rows the buttons clamp at the ends. Last gives 2, Next stays at
                     ' 2, Previous gives 1, First gives 0, Previous stays at 0, and Next gives 1.
                     Assert.Equal({2, 2, 1, 0, 0, 1}, {go(frm.cmdLast), go(frm.cmdNext), go(frm.cmdPrevious), go(frm.cmdFirst), go(frm.cmdPrevious), go(frm.cmdNext)})
                 End Sub)
    End Sub

    ''' <summary>Opens the list from the menu, runs the job on it once it is shown, then closes it.</summary>
    Private Sub WithList(job As Action(Of frmEffectList))
        OnScreen(0, job, Sub(frm) frm.Close())
    End Sub

    Private Sub ShowRecords(frm As frmEffectList, lotRow As Integer)
        ' The current cell picks the lot, and Command1(2) switches to that lot's records.
        frm.fpSpread1.CurrentCell = frm.fpSpread1(0, lotRow)
        frm.Command1(2).PerformClick()
    End Sub

    ''' <summary>The lot view's cells, a row joined with "|".</summary>
    Private Function Rows(frm As frmEffectList) As IEnumerable(Of String)
        Return Enumerable.Range(0, frm.fpSpread1.RowCount).Select(Function(r) GridRow(frm.fpSpread1, r))
    End Function
End Class
