' Copies a template workbook, opens the copy through Excel, and fills it with Vref and Vres
' histograms, a correlation table, and lot and group statistics. The values come from effect
' records queried for one lot. After the form loads and is first activated, Timer1 fires once and
' starts the run through the Command1 handler, so the work begins only once the form is on screen,
' and the form closes when the run returns. During the run, each doevents_stop call pumps window
' messages so a Command2 click can set Abort_req, and add_cmt appends progress lines to
' RichTextBox1. Sheet positions, limits and lot parameters are read from Seisekisho fields.
Imports VBCommon.Dao
Imports VBCommon.Logic
Imports VBCommon.Logic.Entity
Imports VBCommon.Logic.Parameter
Imports VBCommon.Util
Imports MathUtil = VBCommon.Util.MathUtil
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmAggregateExecuting
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' True from Load until the first Activated event. Activated fires every time the form regains
	''' focus, and this flag makes sure the timer, and with it the run, starts only once.
	''' </summary>
	Private Active_one As Boolean
	''' <summary>
	''' Set only by a confirmed Command2 click and read by doevents_stop. The run notices it only at
	''' its next checkpoint, so aborting is not immediate.
	''' </summary>
	Private Abort_req As Boolean
    ''' <summary>
    ''' 実行ボタンクリック
    ''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Command1 is a control array, and only index 0 acts. The form closes whether the run
		' succeeded or not, because run_excel_calc reports its own failures with message boxes.
		Dim Index As Short = Command1.GetIndex(eventSender)
		Select Case Index
			Case 0 '実行
				run_excel_calc()
				Me.Close()
		End Select
	End Sub
    ''' <summary>
    ''' 中止ボタンクリック
    ''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Dim Index As Short = Command2.GetIndex(eventSender)

		Select Case Index
			Case 0 '中断
                ' Only a Yes answer sets the flag. This handler can run in the middle of
                ' run_excel_calc because doevents_stop pumps messages.
                Dim result As Short = MsgBox("集計を中断します。よろしいですか？", MsgBoxStyle.YesNo, "中断確認")
                If result <> MsgBoxResult.Yes Then Exit Sub
                Abort_req = True
		End Select
	End Sub

    ''' <summary>
    ''' アクティベート
    ''' </summary>
	Private Sub frmAggregateExecuting_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		If Active_one Then
			Active_one = False
            Timer1.Enabled = True
		End If
	End Sub

    ''' <summary>
    ''' フォームロード
    ''' </summary>
	Private Sub frmAggregateExecuting_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
		RichTextBox1.Text = ""
        Abort_req = False
		' Arms the one-time start that the Activated handler checks.
		Active_one = True
	End Sub

    ''' <summary>
    ''' タイマー同期
    ''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer before the run matters. The run calls DoEvents repeatedly, and a
        ' still-enabled timer could tick again during it and start a second, nested run.
        Timer1.Enabled = False
		Call Command1_Click(Command1.Item(0), eventArgs)
	End Sub

    ''' <summary>
    ''' コメント入力
    ''' </summary>
    ''' <param name="st">追加する文字列</param>
	Private Sub add_cmt(ByRef st As String)
		' Rebuilds the whole text on every call, so each call costs more as the log grows.
		RichTextBox1.Text = RichTextBox1.Text & st & vbCrLf
	End Sub
    ''' <summary>
    ''' エクセルの計算実行
    ''' </summary>
	Private Sub run_excel_calc()
        Dim EffectDao As EffectDao = EffectLogic.EffectDao(NormalDefine.Database, Me.Name)
		Dim ret As Boolean
		Dim rng_rw, rng_clm As Integer
		Dim max, value As Double
		Dim chop, cnt, Lot_len, Lot_stat_num As Integer
		Dim EffectParam As EffectParameter
        Dim EffectList As List(Of EffectEntity)
        Dim vdr_vals, vs_vals, vsvd_vals As List(Of Double)
        Dim work_stat_list As List(Of String)
        Dim work_groupby As List(Of IGrouping(Of String, EffectEntity))

		' Any runtime error jumps to L1. From there the workbook is saved and closed only if
		' open_excel had already succeeded.
		On Error GoTo L1
		Xl.Exe_path = Excel_exe_path
        add_cmt("EXCEL本体パス:" & Excel_exe_path)
        add_cmt("元帳票のロード:" & Seisekisho.org_path)
        add_cmt("ターゲット帳票へコピー:" & Seisekisho.tgt_excel_path)

        ' All later writes go to the copy at tgt_excel_path, so the template at org_path stays
        ' unchanged.
        FileCopy(Seisekisho.org_path, Seisekisho.tgt_excel_path)
        add_cmt("帳票のオープン")
		' ret stays True after this point, and the L1 handler relies on it to decide whether a
		' workbook exists to save and close.
		ret = open_excel(Seisekisho.tgt_excel_path)
		If ret = False Then
            add_cmt("リモートコントロールでのEXCEL実行に失敗")
            MsgBox("リモートコントロールでのEXCEL実行に失敗しました。", MsgBoxStyle.OkOnly, "失敗")
			Exit Sub
		End If
        If doevents_stop() Then GoTo L0

        Xl.Sheet = Nothing
		Xl.Sheet = Xl.Book.sheets("抜き取り試験")

        ' When lot_param(4) is 2, a lot name without a leading "SP" gets "-SP" appended, so "A123"
        ' becomes "A123-SP". A name that already starts with "SP" writes nothing, and the cell
        ' keeps the template content.
        If Seisekisho.lot_param(4) = 2 Then
            Lot_len = Len(Seisekisho.lot_param(1))
            If Lot_len < 2 Or Strings.Left(Seisekisho.lot_param(1), 2) <> "SP" Then
                Xl.Sheet.Cells(4, 2).Value = Seisekisho.lot_param(1) & "-SP"
            End If
        Else
            Xl.Sheet.Cells(4, 2).Value = Seisekisho.lot_param(1)
        End If
        Xl.Sheet.Cells(6, 3).Value = Seisekisho.lot_param(3)
        If doevents_stop() Then GoTo L0

        '試験素子数の取得
        add_cmt("試験素子数の取得中")
		' Index 0 of lot_param feeds Kishu, 2 feeds LotMaker, 3 feeds LotTest and 4 feeds Sk2Use.
		' Index 1 is only written to the sheet.
		EffectParam = New EffectParameter(True) With {
		.Kishu = Seisekisho.lot_param(0),
		.LotMaker = Seisekisho.lot_param(2),
		.LotTest = TypeConverterUtil.ToInteger(Seisekisho.lot_param(3), 0),
		.Sk2Use = TypeConverterUtil.ToShort(Seisekisho.lot_param(4), 0),
		.KyuuNoMore = 0,
		.KyuuNoLess = 14
		}
        EffectList = EffectDao.SelectData(EffectParam)
        ' A Nothing result counts as zero records. An empty result jumps to L0, which still saves
        ' and closes the partly filled copy.
        cnt = If(EffectList Is Nothing, 0, EffectList.Count)
        If cnt <= 0 Then
            add_cmt("該当素子が見つかりません")
            GoTo L0
        Else
            Xl.Sheet.Cells(7, 3).Value = ( _
                VB6.Format(cnt, "") & "pcs" _
            )
            add_cmt("試験素子数 = " & VB6.Format(cnt, ""))
        End If
        If doevents_stop() Then GoTo L0

        'Vrefヒストグラムデータの単位作成
        add_cmt("Vref ヒストグラムの単位作成中")
        Xl.Sheet = Nothing
        ' The three cells below the anchor, two columns right, receive the upper limit, the lower
        ' limit and the bin width. The fourth is filled after the bins are built.
        Xl.Sheet = Xl.Book.sheets(Seisekisho.vref_pos.sht_num)
        rng_rw = Seisekisho.vref_pos.cell_rw
        rng_clm = Seisekisho.vref_pos.cell_clm
        Xl.Sheet.Cells(rng_rw + 1, rng_clm + 2).Value = ( _
            VB6.Format(Seisekisho.vref_high, "0.00") _
        )
        Xl.Sheet.Cells(rng_rw + 2, rng_clm + 2).Value = ( _
            VB6.Format(Seisekisho.vref_low, "0.00") _
        )
        Xl.Sheet.Cells(rng_rw + 3, rng_clm + 2).Value = ( _
            VB6.Format(Seisekisho.vref_chop, "0.00") _
        )
        ' The bin table starts seven rows below the anchor. Its first row is the "Under Low Limit"
        ' bucket, with label and count side by side in two columns.
        rng_rw = Seisekisho.vref_pos.cell_rw + 7
        rng_clm = Seisekisho.vref_pos.cell_clm + 1
        Xl.Sheet.Cells(rng_rw, rng_clm) = "Under Low Limit"
        Xl.Sheet.Cells(rng_rw, rng_clm + 1) = "0"
        max = Seisekisho.vref_low
        ' Each pass writes one bin label with a zero count and advances the lower edge by
        ' vref_chop until it reaches vref_high. The last bin uses "<=" so that vref_high itself is
        ' included. The 10000 cap bounds the rows if the width never reaches the limit.
        For cnt = 1 To 10000
            If max + Seisekisho.vref_chop >= Seisekisho.vref_high Then
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm).Value = ( _
                    VB6.Format(max, "0.00") & "<=Vref<=" & _
                    VB6.Format(Seisekisho.vref_high, "0.00") _
                )
            Else
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm).Value = ( _
                    VB6.Format(max, "0.00") & "<=Vref<" & _
                    VB6.Format(max + Seisekisho.vref_chop, "0.00") _
                )
            End If
            Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1) = "0"
            max = max + Seisekisho.vref_chop
            If max >= Seisekisho.vref_high Then Exit For
        Next cnt
        ' Example: with low 0, high 2 and width 0.5, bins 1 to 4 cover 0.00–0.50 up to 1.50–2.00.
        ' The loop exits at cnt 4, so chop is 5 and "Over High Limit" sits on row 5 of the table.
        chop = cnt + 1
        Xl.Sheet.Cells(rng_rw + chop, rng_clm).Value = "Over High Limit"
        Xl.Sheet.Cells(rng_rw + chop, rng_clm + 1).Value = "0"
        ' Records the total number of table rows, including the Under and Over rows. In the
        ' example above that is chop + 1 = 6.
        Xl.Sheet.Cells(Seisekisho.vref_pos.cell_rw + 4, Seisekisho.vref_pos.cell_clm + 2).Value = ( _
            VB6.Format((chop + 1), "") _
        )
        If doevents_stop() Then GoTo L0

        'Vrefヒストグラムデータの集計
        add_cmt("Vref ヒストグラムの集計中")
        If doevents_stop() Then GoTo L0

        For Each data As EffectEntity In EffectList
            If doevents_stop() Then GoTo L0
            value = data.VdR
            ' Picks the table row for each record. Row 0 is Under, rows 1 to chop-1 are bins, and
            ' row chop is Over.
            If value < Seisekisho.vref_low Then
                cnt = 0
            ElseIf value = Seisekisho.vref_high Then
                ' A value exactly equal to the upper limit goes into the last regular bin, whose
                ' label uses "<=".
                cnt = chop - 1
            ElseIf value > Seisekisho.vref_high Then
                cnt = chop
            Else
                ' Both operands are scaled by 10000 before the integer division, so they are
                ' rounded to whole numbers at 0.0001 resolution. Example: value 1.2 with low 0 and
                ' width 0.5 gives 12000 \ 5000 = 2, plus 1, which is row 3 (1.00–1.50).
                cnt = ( _
                    ((((value) - Seisekisho.vref_low) * 10000) \ _
                     ((Seisekisho.vref_chop) * 10000)) + _
                    1 _
                )
            End If
            ' Increments the count by reading the cell back through Val and writing it as text, so
            ' the sheet itself holds the running totals.
            Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value = ( _
                VB6.Format(Val(Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value) + 1, "") _
            )
        Next

        'Vresヒストグラムデータの単位作成
        add_cmt("Vres ヒストグラムの単位作成中")
        Xl.Sheet = Nothing
        Xl.Sheet = Xl.Book.sheets(Seisekisho.vres_pos.sht_num)
        If doevents_stop() Then GoTo L0

        rng_rw = Seisekisho.vres_pos.cell_rw
        rng_clm = Seisekisho.vres_pos.cell_clm
        Xl.Sheet.Cells(rng_rw + 1, rng_clm + 2).Value = ( _
            VB6.Format(Seisekisho.vres_high, "0.00") _
        )
        Xl.Sheet.Cells(rng_rw + 2, rng_clm + 2).Value = ( _
            VB6.Format(Seisekisho.vres_low, "0.00") _
        )
        Xl.Sheet.Cells(rng_rw + 3, rng_clm + 2).Value = ( _
            VB6.Format(Seisekisho.vres_chop, "0.00") _
        )
        rng_rw = Seisekisho.vres_pos.cell_rw + 7
        rng_clm = Seisekisho.vres_pos.cell_clm + 1
        Xl.Sheet.Cells(rng_rw, rng_clm) = "Under Low Limit"
        Xl.Sheet.Cells(rng_rw, rng_clm + 1) = "0"
        max = Seisekisho.vres_low
        For cnt = 1 To 10000
            ' Unlike Vref, every Vres label, including the last, uses "<".
            If max + Seisekisho.vres_chop >= Seisekisho.vres_high Then
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm).Value = ( _
                    VB6.Format(max, "0.00") & "<=Vres<" & _
                    VB6.Format(Seisekisho.vres_high, "0.00") _
                )
            Else
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm).Value = ( _
                    VB6.Format(max, "0.00") & "<=Vres<" & _
                    VB6.Format(max + Seisekisho.vres_chop, "0.00") _
                )
            End If
            Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value = "0"
            max = max + Seisekisho.vres_chop
            If max >= Seisekisho.vres_high Then Exit For
        Next cnt
        chop = cnt + 1
        Xl.Sheet.Cells(rng_rw + chop, rng_clm).Value = "Over High Limit"
        Xl.Sheet.Cells(rng_rw + chop, rng_clm + 1).Value = "0"
        Xl.Sheet.Cells(Seisekisho.vres_pos.cell_rw + 4, Seisekisho.vres_pos.cell_clm + 2).Value = ( _
            VB6.Format((chop + 1), "") _
        )
        If doevents_stop() Then GoTo L0

        'Vresヒストグラムデータの集計
        add_cmt("Vres ヒストグラムの集計中")
        If doevents_stop() Then GoTo L0

        For Each data As EffectEntity In EffectList
            If doevents_stop() Then GoTo L0
            value = data.Vs
            If value < Seisekisho.vres_low Then
                cnt = 0
            ElseIf value >= Seisekisho.vres_high Then
                cnt = chop
            Else
                cnt = ( _
                    ((((value) - Seisekisho.vres_low) * 10000) \ _
                     ((Seisekisho.vres_chop) * 10000)) + _
                    1 _
                )
            End If
            Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value = ( _
                VB6.Format(Val(Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value) + 1, "") _
            )
        Next
        If doevents_stop() Then GoTo L0

        '相関データ取得
        add_cmt("制限電圧比 : Vref 相関図の取得中")
        Xl.Sheet = Nothing
        Xl.Sheet = Xl.Book.sheets(Seisekisho.plot_pos.sht_num)
        rng_rw = Seisekisho.plot_pos.cell_rw + 3
        rng_clm = Seisekisho.plot_pos.cell_clm + 1
        If doevents_stop() Then GoTo L0

        ' After the loop, cnt equals the number of records written. That count goes above the
        ' table and is reused for the lot statistics below.
        cnt = 0
        For Each data As EffectEntity In EffectList
            If doevents_stop() Then GoTo L0
            ' One row per record, starting three rows below the anchor: VsVd with three decimals,
            ' then VdR in the next column.
            Xl.Sheet.Cells(rng_rw + cnt, rng_clm).Value = ( _
                VB6.Format(data.VsVd, "0.000") _
            )
            Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value = ( _
                VB6.Format(data.VdR, "0.00") _
            )
            cnt = cnt + 1
        Next

        rng_rw = Seisekisho.plot_pos.cell_rw
        rng_clm = Seisekisho.plot_pos.cell_clm + 2
        Xl.Sheet.Cells(rng_rw, rng_clm).Value = ( _
            VB6.Format(cnt, "") _
        )
        If doevents_stop() Then GoTo L0

        'ロット統計データの値取得
        add_cmt("ロット統計データの取得中")
        Xl.Sheet = Nothing
        Xl.Sheet = Xl.Book.sheets(Seisekisho.lotstat_pos.sht_num)
        rng_rw = Seisekisho.lotstat_pos.cell_rw
        rng_clm = Seisekisho.lotstat_pos.cell_clm
        ' Reuses the record count left in cnt by the correlation loop. Nothing between the two
        ' steps changes cnt.
        Xl.Sheet.Cells(rng_rw + 1, rng_clm + 2) = ( _
            VB6.Format(cnt, "") _
        )
        vdr_vals = EffectList.Select(Of Double)(Function(data) data.VdR).ToList()
        vs_vals = EffectList.Select(Of Double)(Function(data) data.Vs).ToList()
        vsvd_vals = EffectList.Select(Of Double)(Function(data) data.VsVd).ToList()
        ' Means go in the column two right of the anchor, and population standard deviations go in
        ' the column three right. Rows +4, +5 and +6 hold VdR, Vs and VsVd.
        Xl.Sheet.Cells(rng_rw + 4, rng_clm + 2).Value = ( _
            VB6.Format(MathUtil.Mean(vdr_vals), "0.00") _
        )
        Xl.Sheet.Cells(rng_rw + 5, rng_clm + 2).Value = ( _
            VB6.Format(MathUtil.Mean(vs_vals), "0.00") _
        )
        Xl.Sheet.Cells(rng_rw + 6, rng_clm + 2).Value = ( _
            VB6.Format(MathUtil.Mean(vsvd_vals), "0.000") _
        )
        Xl.Sheet.Cells(rng_rw + 4, rng_clm + 3).Value = ( _
            VB6.Format(MathUtil.PopulationStandardDeviation(vdr_vals), "0.000") _
        )
        Xl.Sheet.Cells(rng_rw + 5, rng_clm + 3).Value = ( _
            VB6.Format(MathUtil.PopulationStandardDeviation(vs_vals), "0.000") _
        )
        Xl.Sheet.Cells(rng_rw + 6, rng_clm + 3).Value = ( _
            VB6.Format(MathUtil.PopulationStandardDeviation(vsvd_vals), "0.000") _
        )
        If doevents_stop() Then GoTo L0

        'グループ毎の統計データの値取得
		add_cmt("グループ毎の統計データの取得中")
		Xl.Sheet = Nothing
		Xl.Sheet = Xl.Book.sheets(Seisekisho.group_pos.sht_num)
		rng_rw = Seisekisho.group_pos.cell_rw
		rng_clm = Seisekisho.group_pos.cell_clm
        ' Val treats lot_param(4) as a number. A value of 0 skips group statistics entirely, and
        ' any other value computes them.
        If Val(Seisekisho.lot_param(4)) = 0 Then
            add_cmt("グループ毎の識別無しのロットです")
        Else
            If Val(Seisekisho.lot_param(4)) = 1 Then
                Xl.Sheet.Cells(rng_rw + 2, rng_clm).Value = "L"
                Xl.Sheet.Cells(rng_rw + 3, rng_clm).Value = "M"
                Xl.Sheet.Cells(rng_rw + 4, rng_clm).Value = "H"
            ElseIf Val(Seisekisho.lot_param(4)) = 2 Then
                ' Labels rows +2 to +14 with group numbers 1 to 13.
                For cnt = 0 To 12
                    Xl.Sheet.Cells(rng_rw + 2 + cnt, rng_clm).Value = ( _
                        VB6.Format((cnt + 1), "") _
                        )
                Next
            End If

            work_stat_list = New List(Of String)
            work_stat_list.Add("KyuuNo")
            ' Keeps only records whose KyuuNo is between 1 and 13, then groups them by the KyuuNo
            ' key.
            work_groupby = EffectLogic.GetGroupByList(EffectList.Where(Function(d) d.KyuuNo >= 1 AndAlso d.KyuuNo <= 13).ToList(), work_stat_list)
            For Each kyuu_group In work_groupby
                If doevents_stop() Then GoTo L0
                ' A group's row is KyuuNo + 1 below the anchor, so group 1 lands on row +2, which
                ' is the first label row.
                cnt = kyuu_group.First().KyuuNo + 1
                ' Columns +1 to +6 come from Vs and columns +7 and +8 from VdR.
                vs_vals = kyuu_group.Select(Of Double)(Function(data) data.Vs).ToList()
                vdr_vals = kyuu_group.Select(Of Double)(Function(data) data.VdR).ToList()
                ' Each group holds at least one record, so Min, Max and the statistics below
                ' always have data.
                Lot_stat_num = kyuu_group.Count()

                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 1).Value = ( _
                    VB6.Format(vs_vals.Min(), "0.00") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 2).Value = ( _
                    VB6.Format(vs_vals.Max(), "0.00") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 3).Value = ( _
                    VB6.Format(vs_vals.Max() - vs_vals.Min(), "0.00") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 4).Value = ( _
                    VB6.Format(MathUtil.Mean(vs_vals), "0.000") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 5).Value = ( _
                    VB6.Format(MathUtil.PopulationStandardDeviation(vs_vals), "0.00") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 6).Value = ( _
                    VB6.Format(Lot_stat_num, "0") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 7).Value = ( _
                    VB6.Format(MathUtil.Mean(vdr_vals), "0.00") _
                )
                Xl.Sheet.Cells(rng_rw + cnt, rng_clm + 8).Value = ( _
                    VB6.Format(MathUtil.PopulationStandardDeviation(vdr_vals), "0.000") _
                )
            Next
        End If

        'エラーなく処理された場合は保存
L0:
        ' L0 is reached on normal completion, on abort and on an empty query, and each of these
        ' saves and closes the workbook.
        save_excel()
        close_excel()
        Exit Sub
L1:
        ' Errors raised while saving or closing in the handler are ignored, so the message below
        ' is always shown.
        On Error Resume Next
        If ret = True Then
            save_excel()
            close_excel()
        End If
        MsgBox("エラーにより中断しました。")
    End Sub
    ''' <summary>
    ''' 中断の処理
    ''' </summary>
    Private Function doevents_stop() As Boolean
        Dim ret As Boolean
        ' Lets pending clicks, paint requests and timer messages run during the long synchronous
        ' job, which is what allows Command2 to set Abort_req mid-run.
        Call System.Windows.Forms.Application.DoEvents()
        ret = Abort_req
        If ret = True Then
            add_cmt("画面より中断が指示されました")
        End If
        doevents_stop = ret
    End Function
    ''' <summary>
    ''' 周辺処理
    ''' </summary>
    ''' <param name="c1">開始列</param>
    ''' <param name="r1">開始行</param>
    ''' <param name="c2">終了列</param>
    ''' <param name="r2">終了行</param>
    Private Function make_excel_range(ByRef c1 As Object, ByRef r1 As Object, ByRef c2 As Object, ByRef r2 As Object) As String
        ' Turns 1-based column numbers into letters by offsetting from "@", so it only covers
        ' columns 1 to 26. Example: c1 = 1, r1 = 2, c2 = 3, r2 = 5 gives "A2:C5".
        make_excel_range = Chr(64 + c1) & VB6.Format(r1) & ":" & Chr(64 + c2) & VB6.Format(r2)
    End Function
End Class
