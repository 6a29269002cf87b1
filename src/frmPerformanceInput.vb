''' <summary>
''' Input for the type 1 report (抜き取り試験): the lot picked in frmEffectList, the template and
''' output workbooks, the two histogram ranges and the five block positions, handed to
''' frmAggregateExecuting through Seisekisho.
''' </summary>
Friend Class frmPerformanceInput

    ' Text1 captions; each position is "sheet,row,column".
    Protected Overridable ReadOnly Property InputNames() As String()
        Get
            Return {"実績書原本（テンプレート）", "出力先ブック", "Vref 下限", "Vref 上限", "Vref 刻み", "Vres 下限", "Vres 上限", "Vres 刻み",
                    "Vref 位置（シート,行,列）", "Vres 位置（シート,行,列）", "プロット位置（シート,行,列）", "ロット統計位置（シート,行,列）", "級別統計位置（シート,行,列）"}
        End Get
    End Property

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Select Case Command1.GetIndex(eventSender)
            Case 0
                Me.Close()
            Case 1
                SelectLot()
            Case 2
                ' Label3 holds the lot in lot_param order: Kishu, KishuPrint, LotMaker, LotTest, Sk2Use, VdUpdateVer.
                For i As Short = 0 To 5
                    Seisekisho.lot_param(i) = Label3(i).Text
                Next
                Seisekisho.org_path = Trim(Text1(0).Text)
                Seisekisho.tgt_excel_path = Trim(Text1(1).Text)
                Execute()
        End Select
    End Sub

    Protected Overridable Sub SelectLot()
        frmPerformanceInput_LotSelect = True
        frmEffectList.ShowDialog()
    End Sub

    Protected Overridable Sub Execute()
        Seisekisho.vref_low = Val(Text1(2).Text)
        Seisekisho.vref_high = Val(Text1(3).Text)
        Seisekisho.vref_chop = Val(Text1(4).Text)
        Seisekisho.vres_low = Val(Text1(5).Text)
        Seisekisho.vres_high = Val(Text1(6).Text)
        Seisekisho.vres_chop = Val(Text1(7).Text)
        Seisekisho.vref_pos = ToPos(Text1(8).Text)
        Seisekisho.vres_pos = ToPos(Text1(9).Text)
        Seisekisho.plot_pos = ToPos(Text1(10).Text)
        Seisekisho.lotstat_pos = ToPos(Text1(11).Text)
        Seisekisho.group_pos = ToPos(Text1(12).Text)
        frmAggregateExecuting.ShowDialog()
    End Sub

    Private Function ToPos(ByVal text As String) As EXCEL_POS_TYPE
        Dim v() As String = Split(text & ",,", ",")
        ToPos.sht_num = CInt(Val(v(0)))
        ToPos.cell_rw = CInt(Val(v(1)))
        ToPos.cell_clm = CInt(Val(v(2)))
    End Function
End Class
