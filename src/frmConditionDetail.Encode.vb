' Checks the AC measurement inputs and copies the controls of the condition-detail form into a
' JyoukenAccess.JYOUKEN_TYPE record, with helpers that switch the form between view and edit
' states and tint checkboxes to show their state. encode is the entry point for the copy. It fills
' the record section by section, hands each grid row or indexed control group to a small *_encode
' helper, and finishes with ac_encode. ac_encode parses _Text8_0 and _Text8_1 with Double.Parse,
' so ac_inpcheck should pass first, or those parses can throw. Most other numeric fields go
' through Val, so blank or non-numeric cells become 0 instead of raising an error.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmConditionDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the measurement time is in 0..13 and the voltage limiter is in
    ''' 0..30.3. When a non-zero AC mode is selected for a TZ or GB element, the user must also
    ''' confirm any mode other than the usual one for that prefix. Each failure shows a message and
    ''' returns False before any later check runs.
    ''' </summary>
    Private Function ac_inpcheck() As Boolean
        Dim tcode As String
        Dim reslt As Short
        ' The result starts as False so that every Exit Function path reports failure; only the
        ' last line sets it to True.
        ac_inpcheck = False
        Try
            ' IsNumeric can accept text that Double.Parse then rejects, so the Catch turns any
            ' parse exception into the same invalid-data message.
            If IsNumeric(_Text8_0.Text) = False Then
                MsgBox("測定時間が不正なデータです。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
            If Double.Parse(_Text8_0.Text) < 0 Then
                MsgBox("測定時間が下限値を超えています。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
            ' Both bounds are inclusive. 13 passes and 13.01 is rejected; ac_encode later stores
            ' 13 as 130 tenths.
            If Double.Parse(_Text8_0.Text) > 13 Then
                MsgBox("測定時間が上限値を超えています。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
        Catch ex As Exception
            MsgBox("測定時間が不正なデータです。", MsgBoxStyle.OkOnly, "入力確認")
            Exit Function
        End Try
        Try
            If IsNumeric(_Text8_1.Text) = False Then
                MsgBox("電圧リミッターが不正なデータです。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
            If Double.Parse(_Text8_1.Text) < 0 Then
                MsgBox("電圧リミッタが下限値を超えています。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
            ' 30.3 passes and becomes 3030 in hundredths in ac_encode, which fits easily in the
            ' Short field.
            If Double.Parse(_Text8_1.Text) > 30.3 Then
                MsgBox("電圧リミッタが上限値を超えています。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
        Catch ex As Exception
            MsgBox("電圧リミッターが不正なデータです。", MsgBoxStyle.OkOnly, "入力確認")
            Exit Function
        End Try
        ' Index 0 skips the prefix check entirely. In ac_encode, index 0 is stored as AcEcOut = 0.
        If _Combo6_0.SelectedIndex <> 0 Then
            ' Takes the first two characters of the first cell of vaSpread1. Prefixes other than
            ' "TZ" and "GB" get no prompt.
            tcode = Strings.Left(vaSpread1(0, 0).Value, 2)
            If tcode.Equals("TZ") Then

                ' TZ elements expect index 4 and GB elements expect index 1. Any other choice asks
                ' Yes/No, and any answer but Yes makes the check fail.
                If _Combo6_0.SelectedIndex <> 4 Then
                    reslt = MsgBox("一般に、ＴＺ系の素子はＡＣ測定として V5mA を選択します。" & NormalDefine.CRLF & "この設定は正しいのですか？", MsgBoxStyle.YesNo, "入力確認")
                    If reslt <> MsgBoxResult.Yes Then Exit Function
                End If
            ElseIf tcode.Equals("GB") Then
                If _Combo6_0.SelectedIndex <> 1 Then
                    reslt = MsgBox("一般に、ＧＢ系の素子はＡＣ測定として V1mA を選択します。" & NormalDefine.CRLF & "この設定は正しいのですか？", MsgBoxStyle.YesNo, "入力確認")
                    If reslt <> MsgBoxResult.Yes Then Exit Function
                End If
            End If

        End If
        ac_inpcheck = True

    End Function
    ''' <summary>
    ''' Copies row rw of vaSpread2 (columns 1-4) into one Convert element. OpFix takes the cell
    ''' value through implicit conversion; the other three fields go through Val, so an empty cell
    ''' gives 0.
    ''' </summary>
    Private Sub ss2_encode(ByRef iidd As JyoukenAccess.IIDD_TYPE, ByRef rw As Integer)

        iidd.OpFix = vaSpread2(1, rw).Value
        Dim tmp As Object
        tmp = vaSpread2(2, rw).Value
        iidd.Use = Val(tmp)
        tmp = vaSpread2(3, rw).Value
        iidd.Param1 = Val(tmp)

        tmp = vaSpread2(4, rw).Value
        iidd.Param2 = Val(tmp)
    End Sub

    ''' <summary>
    ''' dt is ByRef, so passing jk.TimeBySec(n) writes column 1 of row rw straight into that array
    ''' element.
    ''' </summary>
    Private Sub ss3_encode(ByRef dt As Double, ByRef rw As Integer)
        Dim tmp As Object
        tmp = vaSpread3(1, rw).Value
        dt = Val(tmp)
    End Sub
    ''' <summary>
    ''' Columns 1-4 of row rw map to Use1, Param1, Use2 and Param2. ss6_encode reads the same layout
    ''' from vaSpread6.
    ''' </summary>
    Private Sub ss4_encode(ByRef idid As JyoukenAccess.IDID_TYPE, ByRef rw As Integer)
        Dim tmp As Object
        tmp = vaSpread4(1, rw).Value
        idid.Use1 = Val(tmp)

        tmp = vaSpread4(2, rw).Value
        idid.Param1 = Val(tmp)

        tmp = vaSpread4(3, rw).Value
        idid.Use2 = Val(tmp)

        tmp = vaSpread4(4, rw).Value
        idid.Param2 = Val(tmp)
    End Sub
    Private Sub ss6_encode(ByRef idid As JyoukenAccess.IDID_TYPE, ByRef rw As Integer)
        Dim tmp As Object

        tmp = vaSpread6(1, rw).Value
        idid.Use1 = Val(tmp)

        tmp = vaSpread6(2, rw).Value
        idid.Param1 = Val(tmp)

        tmp = vaSpread6(3, rw).Value
        idid.Use2 = Val(tmp)

        tmp = vaSpread6(4, rw).Value
        idid.Param2 = Val(tmp)
    End Sub
    ''' <summary>
    ''' Reads the idx-th member of each control array (Check1, Text3-Text7, Combo1-Combo3) into one
    ''' OPTSET record. The controls are read whether or not Frame3(idx) is visible. A combo with no
    ''' selection stores -1, and a cleared Text6 or Text7 stores 0.
    ''' </summary>
    Private Sub opt_encode(ByRef opt As JyoukenAccess.OPTSET_TYPE, ByRef idx As Integer)
        opt.Use = Check1(idx).CheckState
        opt.txt = Text3(idx).Text
        opt.Idx1 = Combo1(idx).SelectedIndex
        opt.Idx2 = Combo2(idx).SelectedIndex
        opt.p1 = Val(Text4(idx).Text)
        opt.p2 = Val(Text5(idx).Text)

        opt.UseMin = CInt(Check3(idx).CheckState)
        opt.UseMax = CInt(Check4(idx).CheckState)
        opt.OpMin = Val(Text6(idx).Text)
        opt.OpMax = Val(Text7(idx).Text)

        opt.OpFix = Combo3(idx).SelectedIndex

    End Sub

    ''' <summary>
    ''' Check2, Combo4 and the idx-th vaSpread5 grid share one index. This reads rows 0-2 of that
    ''' grid, so the grid must have at least three rows. Columns 1-3 become Use, Param1 and Param2
    ''' of each block.
    ''' </summary>
    Private Sub sk1_encode(ByRef sk_1 As JyoukenAccess.SK1_TYPE, ByRef idx As Short)
        Dim x As Integer, tmp As Object
        sk_1.Use = CInt(Check2(idx).CheckState)
        sk_1.idx = Combo4(idx).SelectedIndex
        For x = 0 To 2
            tmp = vaSpread5.DataGridViewArray(idx)(1, x).Value
            sk_1.Blk(x).Use = CShort(Val(tmp))
            tmp = vaSpread5.DataGridViewArray(idx)(2, x).Value
            sk_1.Blk(x).Param1 = Val(tmp)
            tmp = vaSpread5.DataGridViewArray(idx)(3, x).Value
            sk_1.Blk(x).Param2 = Val(tmp)
        Next

    End Sub
    ''' <summary>
    ''' Same layout as sk1_encode but over 13 rows (0-12). encode calls it with grid index 3.
    ''' </summary>
    Private Sub sk2_encode(ByRef sk_2 As JyoukenAccess.SK2_TYPE, ByRef idx As Short)
        Dim x As Integer, tmp As Object
        sk_2.Use = CInt(Check2(idx).CheckState)
        sk_2.idx = Combo4(idx).SelectedIndex
        For x = 0 To 12
            tmp = vaSpread5.DataGridViewArray(idx)(1, x).Value
            sk_2.Blk(x).Use = CShort(Val(tmp))
            tmp = vaSpread5.DataGridViewArray(idx)(2, x).Value
            sk_2.Blk(x).Param1 = Val(tmp)
            tmp = vaSpread5.DataGridViewArray(idx)(3, x).Value
            sk_2.Blk(x).Param2 = Val(tmp)
        Next

    End Sub
    ''' <summary>
    ''' Reads 31 rows (0-30) of grid 4, each with five columns: Use, class text, stacker, Param1 and
    ''' Param2.
    ''' </summary>
    Private Sub sk3_encode(ByRef sk_3 As JyoukenAccess.SK3_TYPE, ByRef idx As Short)
        Dim x As Integer, tmp As Object
        sk_3.Use = CInt(Check2(idx).CheckState)
        sk_3.idx = Combo4(idx).SelectedIndex
        For x = 0 To 30
            tmp = vaSpread5.DataGridViewArray(idx)(1, x).Value
            sk_3.Blk(x).Use = CShort(Val(tmp))
            tmp = vaSpread5.DataGridViewArray(idx)(2, x).Value
            ' Class text is trimmed, so padded cell text is stored without leading or trailing
            ' spaces; it is kept as a string rather than passed through Val.
            If tmp <> "" Then tmp = Trim(tmp)
            sk_3.Blk(x).classtxt = CType(tmp, String)
            tmp = vaSpread5.DataGridViewArray(idx)(3, x).Value
            sk_3.Blk(x).stacker = CShort(Val(tmp))
            tmp = vaSpread5.DataGridViewArray(idx)(4, x).Value
            sk_3.Blk(x).Param1 = Val(tmp)
            tmp = vaSpread5.DataGridViewArray(idx)(5, x).Value
            sk_3.Blk(x).Param2 = Val(tmp)
        Next
    End Sub

    ''' <summary>
    ''' Copies the combo index into AcEcOut unchanged, except index 4, which stores 5. For example,
    ''' index 1 stores 1, index 0 stores 0 (its Case is empty, so it falls through) and index 4
    ''' stores 5.
    ''' </summary>
    Private Sub ac_encode(ByRef jk As JyoukenAccess.JYOUKEN_TYPE)
        Dim acec As Short

        acec = _Combo6_0.SelectedIndex
        Select Case acec
            Case 0
            Case 4 : jk.AcEcOut = 5
                ' The jump skips the general assignment below, which would otherwise overwrite the
                ' 5 with 4.
                GoTo lblskp
        End Select
        jk.AcEcOut = acec
lblskp:
        ' Runs after both branches, so OptionHard.Sw(2) always mirrors the AcEcOut value just
        ' chosen.
        jk.OptionHard.Sw(2) = jk.AcEcOut
        ' Short.Parse throws if no item is selected or if the item text is not an integer.
        jk.AcChkCyc = Short.Parse(CType(_Combo6_1.SelectedItem, String))
        ' Val reads only the leading number, so an item with trailing units such as "60Hz" gives
        ' 60 before it is parsed back as a Short.
        jk.AcFreq = Short.Parse(CType(Val(_Combo6_2.SelectedItem), String))
        ' Maps the polarity item to a four-character code. Any other item leaves AcVMcPoint as it
        ' was, and an empty selection makes the Equals call throw.
        If _Combo6_3.SelectedItem.Equals("+P") = True Then
            jk.AcVMcPoint = "000P"
        ElseIf _Combo6_3.SelectedItem.Equals("-P") = True Then
            jk.AcVMcPoint = "000N"
        ElseIf _Combo6_3.SelectedItem.Equals("P-P") = True Then
            jk.AcVMcPoint = "000B"
        End If
        ' Stored in tenths, rounded to the nearest whole number with ties to even. 12.5 becomes
        ' 125, and 1.25 gives 12.5, which becomes 12.
        jk.AcMsTime = CType(Double.Parse(Me._Text8_0.Text) * 10, Short)
        ' Stored in hundredths; 30.3 becomes 3030. The upper bounds checked in ac_inpcheck keep
        ' both products inside the Short range.
        jk.AcVLimit = CType(Double.Parse(Me._Text8_1.Text) * 100, Short)

    End Sub

    ''' <summary>
    ''' Fills every section of jk from the form in a fixed order. The array index used in each call
    ''' must match the row or control index on the form.
    ''' </summary>
    Private Function encode(ByRef jk As JyoukenAccess.JYOUKEN_TYPE)
        ' An unallocated Convert array is the sign that the record's arrays are not set up yet, so
        ' Initialize runs before any indexed write below.
        If jk.Convert Is Nothing Then jk.Initialize()

        ' The order is reversed: Text1(0) feeds the P3 term and Text1(3) feeds the P0 term.
        jk.AdjVlimitP3 = Val(Text1(0).Text)
        jk.AdjVlimitP2 = Val(Text1(1).Text)
        jk.AdjVlimitP1 = Val(Text1(2).Text)
        jk.AdjVlimitP0 = Val(Text1(3).Text)
        '--------------------------------------------------- 環境設定
        Call ss2_encode(jk.Convert(0), 0)
        ' Rows 0-3 of vaSpread2 and vaSpread3 map one-to-one onto the Convert and TimeBySec
        ' elements of the same index.
        Call ss2_encode(jk.Convert(1), 1)
        Call ss2_encode(jk.Convert(2), 2)
        Call ss2_encode(jk.Convert(3), 3)

        Call ss3_encode(jk.TimeBySec(0), 0)
        Call ss3_encode(jk.TimeBySec(1), 1)
        Call ss3_encode(jk.TimeBySec(2), 2)
        Call ss3_encode(jk.TimeBySec(3), 3)
        '--------------------------------------------------- 印字設定
        jk.PrintN1PttnL1 = Text2(0).Text
        ' Text2 is used in groups of four: three pattern lines and one delay. N1 uses indices 0-3,
        ' N2 4-7, S1 8-11 and S2 12-15, and each fourth box fills PrintDelayStrk(0..3).
        jk.PrintN1PttnL2 = Text2(1).Text
        jk.PrintN1PttnL3 = Text2(2).Text
        jk.PrintDelayStrk(0) = Val(Text2(3).Text)

        jk.PrintN2PttnL1 = Text2(4).Text
        jk.PrintN2PttnL2 = Text2(5).Text
        jk.PrintN2PttnL3 = Text2(6).Text
        jk.PrintDelayStrk(1) = Val(Text2(7).Text)

        jk.PrintS1PttnL1 = Text2(8).Text
        jk.PrintS1PttnL2 = Text2(9).Text
        jk.PrintS1PttnL3 = Text2(10).Text
        jk.PrintDelayStrk(2) = Val(Text2(11).Text)

        jk.PrintS2PttnL1 = Text2(12).Text
        jk.PrintS2PttnL2 = Text2(13).Text
        jk.PrintS2PttnL3 = Text2(14).Text
        jk.PrintDelayStrk(3) = Val(Text2(15).Text)
        '--------------------------------------------------- 判定設定
        Call ss4_encode(jk.Judge(0), 0) 'I_IAh
        ' Rows 0-4 of vaSpread4 fill Judge(0..4). Row 5 goes to AcId, not into the Judge array.
        Call ss4_encode(jk.Judge(1), 1) 'I_Ilo
        Call ss4_encode(jk.Judge(2), 2) 'I_K
        Call ss4_encode(jk.Judge(3), 3) 'I_Ps1
        Call ss4_encode(jk.Judge(4), 4) 'I_Ps2
        Call ss4_encode(jk.AcId, 5) 'I_AC電圧

        Call opt_encode(jk.opt(0), 0)
        Call opt_encode(jk.opt(1), 1)
        Call opt_encode(jk.opt(2), 2)

        ' vaSpread5 grids 0-2 feed the three Sk1 entries, grid 3 feeds Sk2 and grid 4 feeds Sk3
        ' further down.
        Call sk1_encode(jk.Sk1(0), 0)
        Call sk1_encode(jk.Sk1(1), 1)
        Call sk1_encode(jk.Sk1(2), 2)
        Call sk2_encode(jk.Sk2, 3)

        ' Combo5(0) and Combo5(1) store their selected indexes. Row 0 of vaSpread6 supplies the Px
        ' record.
        jk.Wl.Att = Combo5(0).SelectedIndex
        jk.Wl.Sens = Combo5(1).SelectedIndex
        Call ss6_encode(jk.Wl.Px, 0)

        Call sk3_encode(jk.Sk3, 4)

        ' ac_encode runs last and uses Double.Parse on the AC text boxes, so this call depends on
        ' ac_inpcheck having already accepted them.
        Call ac_encode(jk)

    End Function
    ''' <summary>
    ''' In view mode (edit flag False), Command1(0) is the only command button enabled and the
    ''' editable areas are disabled. Edit mode reverses this. Label4 turns gray or blue to show the
    ''' mode, while the frames stay gray in both modes. Of the Check2, Frame4 and vaSpread5
    ''' controls, only index 4 is switched here.
    ''' </summary>
    Private Sub disp_mode_change()
        Select Case frmConditionDetail_edit_mode
            Case False
                ' OLE colours are in BGR order, so VBC_BLUE is &HFF0000 and VBC_GREEN is &HFF00.
                ' VBC_GRAY is &H8000000F, the system button-face colour.
                Label4.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Command1(0).Enabled = True
                Command1(1).Enabled = False
                Command1(2).Enabled = False
                Command1(3).Enabled = False
                Frame8.Enabled = False
                Frame8.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                vaSpread2.Enabled = False
                vaSpread3.Enabled = False
                Frame2(0).Enabled = False
                Frame2(0).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame2(1).Enabled = False
                Frame2(1).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame2(2).Enabled = False
                Frame2(2).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame2(3).Enabled = False
                Frame2(3).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                vaSpread4.Enabled = False
                Frame9.Enabled = False
                Frame9.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame3(0).Enabled = False
                Frame3(0).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame3(1).Enabled = False
                Frame3(1).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame3(2).Enabled = False
                Frame3(2).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame5.Enabled = False
                Frame5.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame6.Enabled = False
                Frame6.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Check2(4).Enabled = False
                Frame4(4).Enabled = False
                vaSpread5.DataGridViewArray(4).Enabled = False
                Combo5(0).Enabled = False
                Combo5(1).Enabled = False
                vaSpread6.Enabled = False
                _Combo6_0.Enabled = False
                _Combo6_1.Enabled = False
                _Combo6_2.Enabled = False
                _Combo6_3.Enabled = False
                _Text8_0.Enabled = False
                _Text8_1.Enabled = False

            ' Mirrors the view branch with every Enabled flag inverted. Command1(1)-(3) become
            ' usable and Command1(0) is disabled.
            Case True
                Label4.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_BLUE)
                Command1(0).Enabled = False
                Command1(1).Enabled = True
                Command1(2).Enabled = True
                Command1(3).Enabled = True
                Frame8.Enabled = True
                Frame8.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                vaSpread2.Enabled = True
                vaSpread3.Enabled = True
                Frame2(0).Enabled = True
                Frame2(0).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame2(1).Enabled = True
                Frame2(1).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame2(2).Enabled = True
                Frame2(2).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame2(3).Enabled = True
                Frame2(3).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                vaSpread4.Enabled = True
                Frame9.Enabled = True
                Frame9.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame3(0).Enabled = True
                Frame3(0).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame3(1).Enabled = True
                Frame3(1).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame3(2).Enabled = True
                Frame3(2).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame5.Enabled = True
                Frame5.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Frame6.Enabled = True
                Frame6.BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
                Check2(4).Enabled = True
                Frame4(4).Enabled = True
                vaSpread5.DataGridViewArray(4).Enabled = True
                Combo5(0).Enabled = True
                Combo5(1).Enabled = True
                vaSpread6.Enabled = True
                _Combo6_0.Enabled = True
                _Combo6_1.Enabled = True
                _Combo6_2.Enabled = True
                _Combo6_3.Enabled = True
                _Text8_0.Enabled = True
                _Text8_1.Enabled = True

        End Select
    End Sub
    ''' <summary>
    ''' A checked Check1(idx) turns green and shows its Frame3 panel; unchecking hides the panel.
    ''' opt_encode still reads the hidden controls.
    ''' </summary>
    Private Sub ninni_suusiki_control(ByRef idx As Short)

        If Check1(idx).CheckState = CheckState.Checked Then
            Check1(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GREEN)
            Frame3(idx).Visible = True
        Else
            Check1(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
            Frame3(idx).Visible = False
        End If
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 判定種類別コントロール
    ' [引数] idx : チェックボックスINDEX
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub sikibetu_control(ByRef idx As Short)

        ' The checkbox colour and the visibility of Frame4(idx) follow the checked state. Grid 4
        ' of vaSpread5 has extra handling in both branches.
        If Check2(idx).CheckState = CheckState.Checked Then
            Check2(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GREEN)
            Frame4(idx).Visible = True
            If idx = 4 Then
                vaSpread5.DataGridViewArray(idx).Visible = True
            End If
        Else
            Check2(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
            Frame4(idx).Visible = False
            If idx = 4 Then
                vaSpread5.DataGridViewArray(idx).Visible = True

            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 最小値チェックボックス処理
    ' [引数] idx : チェックボックスINDEX
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub opt_usemin_control(ByRef idx As Short)
        ' Unchecking clears Text6(idx), so opt_encode then stores OpMin as 0 through Val.
        If Check3(idx).CheckState = CheckState.Checked Then
            Check3(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GREEN)
        Else
            Text6(idx).Text = ""
            Check3(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
        End If
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 最大値チェックボックス処理
    ' [引数] idx : チェックボックスINDEX
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub opt_usemax_control(ByRef idx As Short)
        ' Unchecking clears Text7(idx), so opt_encode then stores OpMax as 0 through Val.
        If Check4(idx).CheckState = CheckState.Checked Then
            Check4(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GREEN)
        Else
            Text7(idx).Text = ""
            Check4(idx).BackColor = System.Drawing.ColorTranslator.FromOle(VBC_GRAY)
        End If
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 値変更チェック
    ' [引数] txt    : 変更値
    '        tgtdata: 変更後格納変数
    '        orgdata: 変更前変数
    '        chg : 変更有り
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub cmp_enc_txt_dbl(ByRef txt As String, ByRef tgtdata As Double, _
                                ByRef orgdata As Double, ByRef chg As Boolean)
        ' Val turns blank text into 0, so a blank box against an original 0 counts as unchanged,
        ' and "1.50" against 1.5 is also unchanged. chg is only ever set to True, so the caller
        ' must clear it before a series of comparisons.
        tgtdata = Val(txt)
        If tgtdata <> orgdata Then chg = True
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 値変更チェック
    ' [引数] txt    : 変更値
    '        tgtdata: 変更後格納変数
    '        orgdata: 変更前変数
    '        chg : 変更有り
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub cmp_enc_txt_txt(ByRef txt As String, ByRef tgtdata As String, _
                                ByRef orgdata As String, ByRef chg As Boolean)
        ' VB string comparison treats Nothing and "" as equal, so clearing a box whose original
        ' value was Nothing does not set chg.
        tgtdata = txt
        If tgtdata <> orgdata Then chg = True
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 値変更チェック
    ' [引数] txt    : 変更値
    '        tgtdata: 変更後格納変数
    '        orgdata: 変更前変数
    '        chg : 変更有り
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub cmp_enc_vnt_int(ByRef txt As Object, ByRef tgtdata As Short, _
                            ByRef orgdata As Short, ByRef chg As Boolean)
        ' Converting Double to Short rounds to the nearest value with ties to even, so 2.5 gives 2
        ' and 3.5 gives 4. A value outside the Short range throws OverflowException.
        tgtdata = CType(Val(txt), Short)
        If tgtdata <> orgdata Then chg = True
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] 値変更チェック
    ' [引数] txt    : 変更値
    '        tgtdata: 変更後格納変数
    '        orgdata: 変更前変数
    '        chg : 変更有り
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub cmp_enc_vnt_dbl(ByRef txt As Object, ByRef tgtdata As Double, _
                            ByRef orgdata As Double, ByRef chg As Boolean)
        ' Same rule as cmp_enc_txt_dbl, but takes a cell value as Object instead of text.
        tgtdata = Val(txt)
        If tgtdata <> orgdata Then chg = True
    End Sub
    '-----------------------------------------------------------------------------------
    ' [機能] コンボボックスセット(補正画面の調整項目設定の内容）
    ' [引数] cb     : 設定対象コンボボックス
    '        useval_1 : TRUE:値=1を使用可
    ' [戻値] なし
    '-----------------------------------------------------------------------------------
    Private Sub set_item_combo(ByRef cb As ComboBox, ByRef useval_1 As Boolean)
        ' Clearing the list drops the current selection, so the caller must set it again. Items
        ' are inserted at fixed positions so that SelectedIndex 0-6 always means these labels, and
        ' index 7 exists only when useval_1 is True.
        cb.Items.Clear()
        cb.Items.Insert(0, "制限電圧")
        cb.Items.Insert(1, "最終電圧(AC)ピーク値")
        cb.Items.Insert(2, "最終電圧(AC)実効値")
        cb.Items.Insert(3, "制限電圧比")
        cb.Items.Insert(4, "Opt1")
        cb.Items.Insert(5, "Opt2")
        cb.Items.Insert(6, "Opt3")
        If useval_1 Then cb.Items.Insert(7, "値=1")

    End Sub

End Class
