''' <summary>
''' The report jobs from the menu: frmPerformanceInput (type 1) and frmPerformanceInput2 (type 2)
''' take a lot from frmEffectList and the workbook paths, and their executing forms fill the
''' output workbook (the Excel stand-in's text file) from that lot's records.
''' </summary>
Public Class ReportTests

    ' Lot TZ100: KyuuNo 0 and 14 are left out of both reports; lot 6 is another lot.
    Private Sub NewLot()
        NewDatabase()
        Excel_exe_path = get_excel_path()
        Dim rows = {({1, 12.6, 10.2, 1.2, 1}), ({2, 13.1, 10.8, 1.2, 2}), ({3, 14.4, 11.0, 1.3, 2}), ({4, 9.1, 12.4, 0.7, 3}), ({5, 1.0, 1.0, 1.0, 0}), ({6, 1.0, 1.0, 1.0, 14})}
        For Each r In rows
            Insert("Effect", "Kishu", "K1", "KishuPrint", "TZ100", "LotMaker", "M1", "LotTest", 5, "Sk2Use", 1, "DateStart", Now.ToOADate(),
                   "SosiSNo", r(0), "Vs", r(1), "VdR", r(2), "VdP", r(2) - 1, "VsVd", r(3), "KyuuNo", r(4), "VdUpdateVer", 3)
        Next
        Insert("Effect", "Kishu", "K1", "KishuPrint", "TZ100", "LotMaker", "M1", "LotTest", 6, "Sk2Use", 1, "DateStart", Now.ToOADate(), "SosiSNo", 1, "Vs", 99, "VdR", 99, "KyuuNo", 1)
    End Sub

    ''' <summary>
    ''' From the menu: opens the input form (button 5 or 6), picks lot 5 in the list, fills Text1
    ''' and runs. onRun gets the executing form. Returns the texts of the dialogs seen.
    ''' </summary>
    Private Function RunReport(menuIndex As Short, inputs() As String, onRun As Action(Of Form), ParamArray after() As Action(Of Form, String)) As List(Of String)
        Dim fillIn = Later(Of frmPerformanceInput)(Sub(frm) Fill(frm, inputs))
        Dim pickLot As Action(Of Form, String) = Sub(frm, t)
                                                     Dim grid = Forms.frmEffectList.fpSpread1
                                                     grid.CurrentCell = grid(0, grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(3).Value) = "5").Index)
                                                     Forms.frmEffectList.Command1(2).PerformClick()
                                                 End Sub
        ' Xvfb has no window manager, so no form gets activated: raise the executing form's
        ' Activated, which starts its run, as a window manager would.
        Dim activate As Action(Of Form, String) = Sub(frm, t)
                                                      onRun(frm)
                                                      Raise(frm, "OnActivated", EventArgs.Empty)
                                                  End Sub
        Return FromMenu(menuIndex, {fillIn, pickLot, activate}.Concat(after).ToArray())
    End Function

    ' ロット選択 (answered by the list), the inputs, 実行 (returns when the run ends), 閉じる.
    Private Sub Fill(input As frmPerformanceInput, inputs() As String)
        input.Command1(1).PerformClick()
        For i = 0 To inputs.Length - 1
            input.Text1(i).Text = inputs(i)
        Next
        input.Command1(2).PerformClick()
        input.Command1(0).PerformClick()
    End Sub

    ' Cells of a workbook file: "sheet!row,column" → value.
    Private Function Book(name As String) As Dictionary(Of String, String)
        Return File.ReadAllLines(name).Select(Function(l) l.Split(ControlChars.Tab)).Where(Function(f) f.Length = 4).
            ToDictionary(Function(f) f(0) & "!" & f(1) & "," & f(2), Function(f) f(3))
    End Function

    Private Function Template(ParamArray lines() As String) As String
        Dim file = Path.Combine(APP_PATH, "template.txt")
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ' Type 1: Vref at sheet 2 (1,1), Vres at sheet 2 (1,5), plot at sheet 2 (1,9), lot statistics
    ' at sheet 1 (10,1), groups at sheet 1 (20,1); Vref 10..12 step 0.5, Vres 10..14 step 1.
    Private Function Type1Inputs() As String()
        Return {Template("抜き取り試験", "データ", "抜き取り試験" & vbTab & "4" & vbTab & "2" & vbTab & "LOT"), Path.Combine(APP_PATH, "out.txt"),
                "10", "12", "0.5", "10", "14", "1", "2,1,1", "2,1,5", "2,1,9", "1,10,1", "1,20,1"}
    End Function

    <Fact>
    Public Sub Type1ReportHoldsTheLotsCountHistogramsAndStatistics()
        NewLot()
        Dim seen = RunReport(5, Type1Inputs(), Sub(frm) Exit Sub, Click("OK"))
        Assert.Equal(3, seen.Count)
        Dim c = Book(Path.Combine(APP_PATH, "out.txt"))
        Assert.Equal("TZ100", c("抜き取り試験!4,2"))
        Assert.Equal("4pcs", c("抜き取り試験!7,3"))
        ' Vref rows 8..13 (Under, 4 bins, Over) in column 3; Vres the same in column 7.
        Assert.Equal({"0", "1", "1", "1", "0", "1"}, Enumerable.Range(8, 6).Select(Function(r) c("データ!" & r & ",3")))
        Assert.Equal({"1", "0", "0", "1", "1", "1"}, Enumerable.Range(8, 6).Select(Function(r) c("データ!" & r & ",7")))
        ' Lot statistics: count, then mean and σ of VdR, Vs and VsVd.
        Assert.Equal("4", c("抜き取り試験!11,3"))
        Assert.Equal({"11.10", "0.806", "12.30", "1.961", "1.100", "0.235"},
                     {c("抜き取り試験!14,3"), c("抜き取り試験!14,4"), c("抜き取り試験!15,3"), c("抜き取り試験!15,4"), c("抜き取り試験!16,3"), c("抜き取り試験!16,4")})
    End Sub

    <Fact>
    Public Sub Type2ReportHoldsTheCoverDateElementRowsAndClassColumns()
        NewLot()
        Dim tpl = Template("表紙", "作成表", "作成表" & vbTab & "7" & vbTab & "3" & vbTab & "x", "作成表" & vbTab & "8" & vbTab & "3" & vbTab & "x", "作成表" & vbTab & "9" & vbTab & "3" & vbTab & "x")
        Dim seen = RunReport(6, {tpl, Path.Combine(APP_PATH, "out.txt")}, Sub(frm) Exit Sub, Click("OK"))
        Assert.Equal(3, seen.Count)
        Dim c = Book(Path.Combine(APP_PATH, "out.txt"))
        Assert.Equal(Today.ToString("d MMM yyyy"), c("表紙!15,7"))
        Assert.Equal({"TZ100", "M1", "5"}, {c("作成表!1,10"), c("作成表!2,10"), c("作成表!3,10")})
        ' Rows 4..7: SosiSNo, VdR, Vs; each class in its column pair (KyuuNo 1: 25-26 ...).
        Assert.Equal({"1", "10.20", "12.60"}, {c("作成表!4,1"), c("作成表!4,2"), c("作成表!4,4")})
        Assert.Equal({"4", "12.40", "9.10"}, {c("作成表!7,1"), c("作成表!7,2"), c("作成表!7,4")})
        Assert.Equal({"11.00", "14.40", "12.40", "9.10"}, {c("作成表!5,27"), c("作成表!5,28"), c("作成表!4,29"), c("作成表!4,30")})
        Assert.False(c.ContainsKey("作成表!8,1"))
        ' Column C is cleared below the data: row 7 keeps its text, 8 and 9 lose it.
        Assert.Equal("x", c("作成表!7,3"))
        Assert.False(c.ContainsKey("作成表!8,3") OrElse c.ContainsKey("作成表!9,3"))
    End Sub

    ' 中断 clicked (and confirmed) when the run reaches the given step.
    Private Function AbortAt(stepText As String) As Action(Of Form)
        Return Sub(frm)
                   Dim log = frm.Controls.OfType(Of RichTextBox).First()
                   Dim done As Boolean
                   AddHandler log.TextChanged, Sub()
                                                   If done OrElse Not log.Text.TrimEnd().EndsWith(stepText) Then Exit Sub
                                                   done = True
                                                   frm.Controls.OfType(Of Button).First(Function(b) b.Name = "_Command2_0").PerformClick()
                                               End Sub
               End Sub
    End Function

    <Fact>
    Public Sub AbortStopsType1AndKeepsWhatWasWritten()
        NewLot()
        Dim seen = RunReport(5, Type1Inputs(), AbortAt("Vres ヒストグラムの単位作成中"), Click("Yes"), Click("OK"))
        Assert.Equal({"集計を中断します。よろしいですか？"}, seen.Skip(3))
        Dim c = Book(Path.Combine(APP_PATH, "out.txt"))
        Assert.Equal("1", c("データ!13,3"))
        Assert.False(c.ContainsKey("データ!2,7"))
    End Sub

    <Fact>
    Public Sub AbortStopsType2AndKeepsWhatWasWritten()
        NewLot()
        Dim tpl = Template("表紙", "作成表")
        Dim seen = RunReport(6, {tpl, Path.Combine(APP_PATH, "out.txt")}, AbortAt("表データ転記中"), Click("Yes"), Click("OK"))
        Assert.Equal({"集計を中断します。よろしいですか？"}, seen.Skip(3))
        Dim c = Book(Path.Combine(APP_PATH, "out.txt"))
        Assert.True(c.ContainsKey("表紙!15,7"))
        Assert.False(c.ContainsKey("作成表!4,1"))
    End Sub
End Class
