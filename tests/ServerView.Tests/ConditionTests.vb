''' <summary>
''' The test conditions (table JYOUKEN): frmJyoukenList opened from the menu, and a condition shown
''' read-only in frmConditionDetail.
''' </summary>
Public Class ConditionTests

    <Fact>
    Public Sub TheListShowsEveryVersionAndHidesDeleteFromOtherUsers()
        ' This class has no constructor, so each test builds its data here.
        ThreeConditions()
        Dim rows As String() = Nothing, deleteShown As Boolean = True, columns As Integer, pattern As String = Nothing
        OpenList(Sub(list)
                     rows = Enumerable.Range(0, list.fpSpread1.RowCount).Select(Function(r) Cell(list.fpSpread1, "Kishu", r) & "/" & Cell(list.fpSpread1, "UpdateVer", r)).ToArray()
                     ' Without AsSuperUser the delete button stays hidden; the delete tests below
                     ' wrap the list in AsSuperUser to reach it.
                     deleteShown = list.Command1(1).Visible
                     columns = list.fpSpread1.ColumnCount
                     pattern = Cell(list.fpSpread1, "PrintN1PttnL1", 2)
                 End Sub)
        Assert.Equal({"KA/1", "KA/2", "KB/1"}, rows)
        Assert.False(deleteShown)
        Assert.Equal(GetType(VBCommon.Logic.Entity.JyoukenEntity).GetProperties().Length, columns)
        ' KB went in through save_jyouken, yet reads back the pattern Condition built: kishu & "-"
        ' & ver gives KB-1.
        Assert.Equal("KB-1", pattern)
    End Sub

    <Fact>
    Public Sub TheArrowButtonsMoveThroughTheRowsWithoutWrapping()
        ThreeConditions()
        Dim seen As New List(Of Integer)
        OpenList(Sub(list)
                     ' cmdNext on the last row and cmdPrevious on the first leave the current row
                     ' where it is, which gives the repeated 2 and 0.
                     For Each button In {list.cmdLast, list.cmdNext, list.cmdPrevious, list.cmdFirst, list.cmdPrevious}
                         button.PerformClick()
                         seen.Add(list.fpSpread1.CurrentCell.RowIndex)
                     Next
                 End Sub)
        Assert.Equal({2, 2, 1, 0, 0}, seen)
    End Sub

    <Fact>
    Public Sub DetailShowsTheSelectedVersionReadOnlyAndClosesWithClose()
        ThreeConditions()
        Dim shown As New List(Of String), closed As Boolean
        OpenList(Sub(list)
                     ' cmdNext selects row 1, KA version 2, so the detail shows that version's
                     ' values.
                     list.cmdNext.PerformClick()
                     Detail(list, Sub(detail)
                                      shown.Add(CStr(detail.vaSpread1(0, 0).Value))
                                      shown.Add(detail.Text2(0).Text)
                                      shown.Add(CStr(detail.vaSpread2(1, 0).FormattedValue))
                                      shown.Add(CStr(detail.vaSpread4(2, 1).Value))
                                      shown.Add(detail._Combo6_2.Text & " " & detail._Combo6_3.Text)
                                      shown.AddRange(Enumerable.Range(1, 3).Select(Function(c) CStr(detail._vaSpread5_0(c, 0).Value)))
                                      shown.Add(String.Join(",", Enumerable.Range(0, 5).Select(Function(i) detail.Command1(i).Visible)))
                                  End Sub)
                     closed = Not Forms.frmConditionDetail.Visible
                 End Sub)
        ' For version 2, Judge(1).Param1 is 2 + 0.25 = 2.25 and AcFreq 50 shows as 50Hz. The first
        ' sorting row shows Use 1 and limits 2 and 3 (ver and ver + 1), signed with two decimals.
        ' Only Command1(4), the close button, is visible.
        Assert.Equal({"KA", "KA-2", "0.00", "2.25", "50Hz -P", "1", " +2.00", " +3.00", "False,False,False,False,True"}, shown)
        Assert.True(closed)
    End Sub

    ' Ticking is reachable only in input mode, which nothing opens (the list opens the detail with
    ' Edit_mode -1, where 入力開始 is hidden). In the read-only form the sorting grids are disabled,
    ' and a tick cleared there (the value the grid's toggle sets) leaves the limits as they are.
    <Fact>
    Public Sub InTheReadOnlyDetailAnUntickedSortingRowKeepsItsLimits()
        ThreeConditions()
        Dim enabled As Boolean = True, limits As String = Nothing
        OpenList(Sub(list) Detail(list, Sub(detail)
                                             Dim grid = detail.vaSpread5.DataGridViewArray(0)
                                             enabled = grid.Enabled
                                             ' No cmdNext here, so row 0 (KA version 1) is shown,
                                             ' whose sorting limits are 1 and 2.
                                             grid(1, 0).Value = "0"
                                             limits = grid(2, 0).Value & "/" & grid(3, 0).Value
                                         End Sub))
        Assert.False(enabled)
        Assert.Equal(" +1.00/ +2.00", limits)
    End Sub

    <Fact>
    Public Sub DeleteRemovesAVersionThatNoRecordUses()
        ThreeConditions()
        Dim texts As List(Of String) = Nothing, rows As Integer, columns As Integer, pattern As String = Nothing
        AsSuperUser(Sub() OpenList(Sub(list)
                                       ' cmdLast selects KB version 1, which no Effect record
                                       ' refers to.
                                       list.cmdLast.PerformClick()
                                       texts = Answer(Click("Yes"))
                                       list.Command1(1).PerformClick()
                                       rows = list.fpSpread1.RowCount
                                       ' After the delete the grid is reloaded, still one column
                                       ' per entity property, and KA version 2 moves up to row 1.
                                       columns = list.fpSpread1.ColumnCount
                                       pattern = Cell(list.fpSpread1, "PrintN1PttnL1", 1)
                                   End Sub))
        Assert.Contains("Kishu:KB / Ver.:1", texts(0))
        Assert.Equal(2, rows)
        Assert.Equal(GetType(VBCommon.Logic.Entity.JyoukenEntity).GetProperties().Length, columns)
        Assert.Equal("KA-2", pattern)
        ' SQLite returns count(*) as a 64-bit integer, hence 0L.
        Assert.Equal(0L, Scalar("select count(*) from JYOUKEN where Kishu='KB'"))
    End Sub

    <Fact>
    Public Sub DeleteRefusesAVersionThatARecordUses()
        ThreeConditions()
        ' This record refers to KA version 2 through both VsUpdateVer and VdUpdateVer, which puts
        ' that version in use.
        Insert("Effect", "Kishu", "KA", "LotTest", 1, "VsUpdateVer", 2, "VdUpdateVer", 2)
        Dim texts As List(Of String) = Nothing, rows As Integer
        AsSuperUser(Sub() OpenList(Sub(list)
                                       list.cmdNext.PerformClick()
                                       ' Yes confirms the delete and OK dismisses the refusal,
                                       ' whose text gives the number of records using the version
                                       ' (1 件).
                                       texts = Answer(Click("Yes"), Click("OK"))
                                       list.Command1(1).PerformClick()
                                       rows = list.fpSpread1.RowCount
                                   End Sub))
        Assert.Contains("1 件", texts(1))
        Assert.Equal(3, rows)
        Assert.Equal(2L, Scalar("select count(*) from JYOUKEN where Kishu='KA'"))
    End Sub

    ' Two versions of condition KA (encoded by the program and inserted) and one of KB (saved by
    ' save_jyouken); the values shown depend on the version.
    Private Sub ThreeConditions()
        NewDatabase()
        SikenkiSetting = New VBCommon.Util.AppConfig.SikenkiSetting
        Dim dao As New VBCommon.Dao.JyoukenDao(Database, "test")
        ' KA's versions go in through jyouken_to_entity and JyoukenDao.Insert, KB's through
        ' save_jyouken, so the list reads back rows from both write paths.
        dao.Insert(jyouken_to_entity(Condition("KA", 1)))
        dao.Insert(jyouken_to_entity(Condition("KA", 2)))
        save_jyouken(Condition("KB", 1), Database, "test")
    End Sub

    Private Function Condition(kishu As String, ver As Double) As JyoukenAccess.JYOUKEN_TYPE
        Dim jk As JyoukenAccess.JYOUKEN_TYPE
        ' clear_jyouken and then set_default_jyouken fill every field before the test values below
        ' are set.
        clear_jyouken(jk)
        set_default_jyouken(jk)
        jk.Kishu = kishu
        jk.UpdateVer = ver
        ' Values tied to ver let tests tell versions apart. For version 2 the pattern is KA-2,
        ' Judge(1).Param1 is 2.25 and the first sorting block's limits are 2 and 3.
        jk.PrintN1PttnL1 = kishu & "-" & ver
        jk.Judge(1).Use1 = 1
        jk.Judge(1).Param1 = ver + 0.25
        jk.AcFreq = 50
        jk.AcVMcPoint = "000N"
        jk.Sk1(0).Use = 1
        jk.Sk1(0).idx = 2
        jk.Sk1(0).Blk(0).Use = 1
        jk.Sk1(0).Blk(0).Param1 = ver
        jk.Sk1(0).Blk(0).Param2 = ver + 1
        Return jk
    End Function

    Private Function Cell(grid As DataGridView, header As String, row As Integer) As String
        ' First throws InvalidOperationException when no column has that header.
        Return CStr(grid(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = header).Index, row).Value)
    End Function

    ' Opens the list from the menu, runs the job on it while it is shown, then closes it with 閉じる.
    Private Sub OpenList(job As Action(Of frmJyoukenList))
        OnScreen(4, job, Sub(list) list.Command1(0).PerformClick())
    End Sub

    ' Clicks 詳細表示 on the list and runs the job on the detail form while it is shown; then 閉じる.
    Private Sub Detail(list As frmJyoukenList, job As Action(Of frmConditionDetail))
        WhenShown(Of frmConditionDetail)(Sub(detail)
                                             job(detail)
                                             detail.Command1(4).PerformClick()
                                         End Sub)
        ' WhenShown is armed before this click, since the click brings up the detail form.
        list.Command1(2).PerformClick()
    End Sub

    Private Sub WhenShown(Of T As Form)(job As Action(Of T))
        ' A Windows Forms timer ticks on the UI thread, so the job runs there while the form is
        ' up; it polls every 200 ms until an open, visible form of type T exists.
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim frm = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If frm Is Nothing OrElse Not frm.Visible Then Exit Sub
                                   ' Stopping before the job keeps later ticks, which a message
                                   ' loop inside the job could still deliver, from running it
                                   ' again.
                                   timer.Stop()
                                   job(frm)
                               End Sub
        timer.Start()
    End Sub
End Class
