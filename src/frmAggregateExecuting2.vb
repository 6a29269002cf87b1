' Copies a template Excel workbook, fills in a cover date and lot fields, then writes the Effect
' rows for the selected lot into the "作成表" sheet before saving and closing it, logging each step
' in RichTextBox1. When the form is first activated it starts Timer1, whose single tick calls the
' hidden button's handler; that handler runs run_excel_calc and then closes the form. The abort
' button only sets Abort_req, and doevents_stop polls this flag between steps while pumping window
' messages so the click can be seen.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports VBCommon
Imports VBCommon.Dao
Imports VBCommon.Util
Friend Class frmAggregateExecuting2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Active_one limits timer start to the first activation; Abort_req stays True once set, since
    ''' nothing in this form resets it after Load.
    ''' </summary>
    Dim Active_one, Abort_req As Boolean

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)
        Select Case Index
            Case 0
                '隠しボタン

                run_excel_calc()

                ' Reached whether the run finished, was aborted or hit the error handler.
                Me.Close()

        End Select
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim ret As Short
        Dim Index As Short = Command2.GetIndex(eventSender)
        Select Case Index
            Case 0

                ret = MsgBox("集計を中断します。よろしいですか？", MsgBoxStyle.YesNo, "中断確認")
                ' Only raises the flag; the run stops at its next doevents_stop call.
                If ret = MsgBoxResult.Yes Then Abort_req = True

        End Select
    End Sub

    Private Sub frmAggregateExecuting2_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        If Active_one = True Then
            Active_one = False
            ' Starting through the timer lets the form finish showing before the long run blocks
            ' the UI thread.
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub frmAggregateExecuting2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Text = ""
        Abort_req = False
        Active_one = True
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so the tick fires only once.
        Timer1.Enabled = False

        Command1_Click(Command1.Item(0), eventArgs)

    End Sub

    Private Sub add_cmt(ByRef st As String)
        ' Rebuilds the whole text on each call, one line per message.
        RichTextBox1.Text = RichTextBox1.Text & st & vbNewLine
    End Sub

    Private Sub run_excel_calc()
        Dim open_ok As Boolean
        Dim i As Integer
        Dim where_sql As String
        Dim kaisu(14) As Integer
        Dim t As Short
        Dim EffectDao As EffectDao = Logic.EffectLogic.EffectDao(NormalDefine.Database, Me.Name)

        On Error GoTo err_

        Xl.Exe_path = Excel_exe_path

        Dim ds As List(Of List(Of String))

        add_cmt("EXCEL本体パス:" & Excel_exe_path)

        add_cmt("元帳票のロード:" & Seisekisho.org_path)

        add_cmt("ターゲット帳票へコピー:" & Seisekisho.tgt_excel_path)
        FileCopy(Seisekisho.org_path, Seisekisho.tgt_excel_path)

        add_cmt("帳票のオープン")
        open_ok = open_excel(Seisekisho.tgt_excel_path)
        If open_ok = False Then
            '失敗
            add_cmt("リモートコントロールでのEXCEL実行に失敗")
            MsgBox("リモートコントロールでのEXCEL実行に失敗しました。", , "失敗")
            Exit Sub
        End If

        ' An abort from here on jumps to end_, which still saves and closes the workbook.
        If doevents_stop() = True Then GoTo end_

        add_cmt("表紙記入中")
        Xl.Sheet = Nothing
        Xl.Sheet = Xl.Book.sheets("表紙")
        Xl.Sheet.Cells(15, 7) = VB6.Format(Now, "d mmm yyyy")

        add_cmt("表データ転記中")
        Xl.Sheet = Nothing
        Xl.Sheet = Xl.Book.sheets("作成表")

        ' When lot_param(4) is 2, "-SP" is appended unless the lot already ends in "SP": "AB12"
        ' becomes "AB12-SP", while "AB12SP" is left as is.
        If Seisekisho.lot_param(4) = 2 Then
            If VB.Right(Seisekisho.lot_param(1), 2) <> "SP" Then
                Xl.Sheet.Cells(1, 10) = Seisekisho.lot_param(1) & "-SP" 'ロットナンバー
            Else
                Xl.Sheet.Cells(1, 10) = Seisekisho.lot_param(1) 'ロットナンバー
            End If
        Else
            Xl.Sheet.Cells(1, 10) = Seisekisho.lot_param(1) 'ロットナンバー
        End If
        Xl.Sheet.Cells(2, 10) = Seisekisho.lot_param(2) 'メーカ記号
        Xl.Sheet.Cells(3, 10) = Seisekisho.lot_param(3) '試験シリーズ

        ' Single quotes in the text parameters are doubled. LotTest and Sk2Use go through CDbl, so
        ' non-numeric input raises an error and goes to err_.
        where_sql = "where Kishu='" & Replace(Seisekisho.lot_param(0), "'", "''") & "' and LotMaker='" & Replace(Seisekisho.lot_param(2), "'", "''") & "' and LotTest=" & CDbl(Seisekisho.lot_param(3)) & " and Sk2Use=" & CDbl(Seisekisho.lot_param(4)) & " and KyuuNo>0 and KyuuNo<14"
        ' Lots starting with "TZ" read VdR, and all others read VdP. Either value becomes the
        ' third field of each ds row.
        If VB.Left(Seisekisho.lot_param(1), 2) <> "TZ" Then
            '扁平
            ds = EffectDao.SelectRawSql("select SosiSNo, Vs, VdP, KyuuNo from Effect " & where_sql & " order by SosiSNo", True)
        Else
            ds = EffectDao.SelectRawSql("select SosiSNo, Vs, VdR, KyuuNo from Effect " & where_sql & " order by SosiSNo", True)
        End If

        If doevents_stop() = True Then GoTo end_

        ' Each ratio's next free row starts at 4, the first data row.
        For i = 0 To 14
            kaisu(i) = 4
        Next

        For i = 0 To ds.Count - 1 'データ処理
            If doevents_stop() = True Then GoTo end_

            Dim vSosiSNo As Integer = TypeConverterUtil.ToInteger(ds(i)(0), 0)
            Dim vVs As Double = TypeConverterUtil.ToDouble(ds(i)(1), 0)
            Dim vVdRP As Double = TypeConverterUtil.ToDouble(ds(i)(2), 0)
            Dim vKyuuNo As Integer = TypeConverterUtil.ToInteger(ds(i)(3), 0)

            ' Every record gets row 4+i in columns 1, 2 and 4, whatever its KyuuNo.
            Xl.Sheet.Cells(4 + i, 4).Value = VB6.Format(vVs, "0.00")
            Xl.Sheet.Cells(4 + i, 2).Value = VB6.Format(vVdRP, "0.00")
            Xl.Sheet.Cells(4 + i, 1).Value = VB6.Format(vSosiSNo, "0")

            t = vKyuuNo '急速比率１～１３
            ' Per-ratio columns use kaisu(t) as their row: with Sk2Use 2 and KyuuNo 5 the values
            ' go to columns 40 and 41. Otherwise only ratios 1 to 3 are placed; for example, 2
            ' goes to columns 27 and 28.
            If Seisekisho.lot_param(4) = 2 Then
                If t >= 1 And t <= 13 Then
                    Xl.Sheet.Cells(kaisu(t), 30 + t * 2).Value = VB6.Format(vVdRP, "0.00")
                    Xl.Sheet.Cells(kaisu(t), 31 + t * 2).Value = VB6.Format(vVs, "0.00")
                    kaisu(t) = kaisu(t) + 1
                End If
            Else
                If t >= 1 And t <= 3 Then
                    Xl.Sheet.Cells(kaisu(t), 23 + t * 2).Value = VB6.Format(vVdRP, "0.00")
                    Xl.Sheet.Cells(kaisu(t), 24 + t * 2).Value = VB6.Format(vVs, "0.00")
                    kaisu(t) = kaisu(t) + 1
                End If
            End If
        Next i

        add_cmt("不要データ削除中")

        '余りの行の削除
        Do While doevents_stop() = False
            ' i equals ds.Count here, so with 10 records clearing starts at row 14 in column 3. It
            ' stops at the first empty cell.
            If Xl.Sheet.Cells(4 + i, 3).Text <> "" Then
                Xl.Sheet.Cells(4 + i, 3) = ""
            Else
                Exit Do
            End If
            i = i + 1
        Loop

' Abort jumps land here, so a partly filled workbook is still saved.
end_:

        save_excel()
        close_excel()
        Exit Sub

err_:
        ' Resume Next keeps a failing save or close from re-entering this handler.
        On Error Resume Next
        If open_ok = True Then
            save_excel()
            close_excel()
        End If
        MsgBox("エラーにより中断しました。")
    End Sub

    Private Function doevents_stop() As Boolean
        ' Pumping messages lets a pending abort click set Abort_req before the flag is checked.
        System.Windows.Forms.Application.DoEvents()

        If Abort_req = True Then
            doevents_stop = True
            add_cmt("画面より中断が指示されました")
        End If
    End Function

    Private Function make_excel_range(ByRef c1 As Object, ByRef r1 As Object, ByRef c2 As Object, ByRef r2 As Object) As String

        ' Turns column numbers into letters with Chr(64 + c), so only columns 1 to 26 map to
        ' single letters; for example, 1,4,3,10 gives "A4:C10".
        make_excel_range = Chr(64 + c1) & VB6.Format(r1) & ":" & Chr(64 + c2) & VB6.Format(r2)

    End Function
End Class
