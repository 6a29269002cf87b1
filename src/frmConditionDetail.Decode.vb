' Copies a condition record of type JYOUKEN_TYPE into the form's controls, and checks the form's
' input before it is used. decode is the entry point. It formats scalar fields into text boxes and
' hands each sub-record to a routine that fills one grid or one option set by index. It then runs
' the control routines and the AC settings. Each fill routine keys on the record's Use flag: when
' Use is 0 it blanks and unticks its controls, otherwise it writes formatted values and ticks
' them. inp_check trims every text box, then rejects the form when all four voltage corrections
' are zero or a conversion row lacks its coefficients.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmConditionDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the vaSpread5 grid at position idx from a three-row record. Column 1 gets each row's
    ''' Use flag, and columns 2 and 3 get its two parameters. Combo4 and Check2 at the same idx get
    ''' the selection index and the enabled tick.
    ''' </summary>
    Private Sub sk1_decode(ByRef sk_1 As JyoukenAccess.SK1_TYPE, ByRef idx As Short)
        Dim buf As Object
        Dim i As Integer

        ' With Use at 0 the block is shown as unused, whatever its rows hold: every row flag
        ' becomes "0", the value cells are blanked and the combo loses its selection.
        If sk_1.Use = 0 Then
            Me.Combo4(idx).SelectedIndex = -1
            For i = 0 To 2
                buf = "0"
                Me.vaSpread5.DataGridViewArray(idx)(1, i).Value = buf
                buf = ""
                Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
            Next
            Me.Check2(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            Me.Combo4(idx).SelectedIndex = sk_1.idx
            For i = 0 To 2
                ' The 判定適用 check column holds "1" (ticked) or "0", as the other check
                ' columns do.
                buf = VB6.Format(sk_1.Blk(i).Use, "")
                Me.vaSpread5.DataGridViewArray(idx)(1, i).Value = buf
                ' A row whose own Use is 0 keeps its parameter cells blank, even when the block as
                ' a whole is in use.
                If sk_1.Blk(i).Use = 0 Then
                    buf = ""
                    Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                    Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                Else
                    ' Positive values and zero get a leading space and a plus sign, negatives a
                    ' minus, always with two decimals: 1.5 gives " +1.50", 0 gives " +0.00" and -2
                    ' gives "-2.00".
                    buf = Strings.Format(sk_1.Blk(i).Param1, " +##0.00;-##0.00")
                    Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                    buf = Strings.Format(sk_1.Blk(i).Param2, " +##0.00;-##0.00")
                    Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                End If
            Next
            Me.Check2(idx).CheckState = System.Windows.Forms.CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as sk1_decode for a thirteen-row record, rows 0 to 12.
    ''' </summary>
    Private Sub sk2_decode(ByRef sk_2 As JyoukenAccess.SK2_TYPE, ByRef idx As Short)
        Dim buf As Object
        Dim i As Integer

        If sk_2.Use = 0 Then
            Me.Combo4(idx).SelectedIndex = -1
            For i = 0 To 12
                buf = "0"
                Me.vaSpread5.DataGridViewArray(idx)(1, i).Value = buf
                buf = ""
                Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
            Next
            Me.Check2(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            Me.Combo4(idx).SelectedIndex = sk_2.idx
            For i = 0 To 12
                buf = VB6.Format(sk_2.Blk(i).Use, "")
                Me.vaSpread5.DataGridViewArray(idx)(1, i).Value = buf
                If sk_2.Blk(i).Use = 0 Then
                    buf = ""
                    Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                    Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                Else
                    buf = Strings.Format(sk_2.Blk(i).Param1, " +##0.00;-##0.00")
                    Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                    buf = Strings.Format(sk_2.Blk(i).Param2, " +##0.00;-##0.00")
                    Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                End If
            Next
            Me.Check2(idx).CheckState = System.Windows.Forms.CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Same pattern over 31 rows, but with five columns: after the row flag come a class text, a
    ''' stacker number and the two parameters.
    ''' </summary>
    Private Sub sk3_decode(ByRef sk_3 As JyoukenAccess.SK3_TYPE, ByRef idx As Short)
        Dim buf As Object
        Dim i As Integer

        If sk_3.Use = 0 Then
            Me.Combo4(idx).SelectedIndex = -1
            For i = 0 To 30
                buf = "0"
                Me.vaSpread5.DataGridViewArray(idx)(1, i).Value = buf
                buf = ""
                Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                Me.vaSpread5.DataGridViewArray(idx)(4, i).Value = buf
                Me.vaSpread5.DataGridViewArray(idx)(5, i).Value = buf
            Next
            Me.Check2(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            Me.Combo4(idx).SelectedIndex = sk_3.idx
            For i = 0 To 30
                buf = VB6.Format(sk_3.Blk(i).Use, "")
                Me.vaSpread5.DataGridViewArray(idx)(1, i).Value = buf
                If sk_3.Blk(i).Use = 0 Then
                    buf = ""
                    Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                    Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                    Me.vaSpread5.DataGridViewArray(idx)(4, i).Value = buf
                    Me.vaSpread5.DataGridViewArray(idx)(5, i).Value = buf
                Else
                    buf = sk_3.Blk(i).classtxt
                    Me.vaSpread5.DataGridViewArray(idx)(2, i).Value = buf
                    ' The stacker is right-aligned by padding with no decimals: 3 gives "    3"
                    ' and -3 gives "    -3".
                    buf = Strings.Format(sk_3.Blk(i).stacker, "    0;    -0")
                    Me.vaSpread5.DataGridViewArray(idx)(3, i).Value = buf
                    buf = Strings.Format(sk_3.Blk(i).Param1, " +##0.00;-##0.00")
                    Me.vaSpread5.DataGridViewArray(idx)(4, i).Value = buf
                    buf = Strings.Format(sk_3.Blk(i).Param2, " +##0.00;-##0.00")
                    Me.vaSpread5.DataGridViewArray(idx)(5, i).Value = buf
                End If
            Next
            Me.Check2(idx).CheckState = System.Windows.Forms.CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Fills option set idx across parallel control arrays. Text3 to Text7, Combo1 to Combo3, and
    ''' Check1, Check3 and Check4 all share the same index.
    ''' </summary>
    Private Sub opt_decode(ByRef ops As JyoukenAccess.OPTSET_TYPE, ByRef idx As Integer)
        If ops.Use = 0 Then
            Me.Text3(idx).Text = ""
            Me.Text4(idx).Text = ""
            Me.Text5(idx).Text = ""
            Me.Check3(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.Check4(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.Text6(idx).Text = ""
            Me.Text7(idx).Text = ""
            Me.Combo1(idx).SelectedIndex = -1
            Me.Combo2(idx).SelectedIndex = -1
            Me.Combo3(idx).SelectedIndex = -1
            Me.Check1(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            Me.Text3(idx).Text = ops.txt
            Me.Text4(idx).Text = VB6.Format(ops.p1, " +##0.00;-##0.00")
            Me.Text5(idx).Text = VB6.Format(ops.p2, " +##0.00;-##0.00")
            Me.Text6(idx).Text = VB6.Format(ops.OpMin, " +##0.00;-##0.00")
            Me.Text7(idx).Text = VB6.Format(ops.OpMax, " +##0.00;-##0.00")
            Me.Combo1(idx).SelectedIndex = ops.Idx1
            Me.Combo2(idx).SelectedIndex = ops.Idx2
            Me.Combo3(idx).SelectedIndex = ops.OpFix
            ' UseMin and UseMax are assigned straight to CheckState, which Option Strict Off
            ' allows. In that enumeration 0 means unchecked and 1 means checked.
            Me.Check3(idx).CheckState = ops.UseMin
            Me.Check4(idx).CheckState = ops.UseMax
            Me.Check1(idx).CheckState = System.Windows.Forms.CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' jk is ByRef, so the defaults filled in here for an empty frequency or polarity are written
    ''' back into the caller's record, not only shown.
    ''' </summary>
    Private Sub ac_decode(ByRef jk As JyoukenAccess.JYOUKEN_TYPE)
        Dim i As Short

        i = jk.AcEcOut
        Select Case i
            ' Stored values 4 and 5 both select item 4. Any other value is used directly as the
            ' index, so 0 to 3 map one to one.
            Case 5
                Me._Combo6_0.SelectedIndex = 4
            Case Else
                Me._Combo6_0.SelectedIndex = i
        End Select

        ' The cycle and the frequency are matched by item text, so the combo lists must hold
        ' exactly these strings; for example, a frequency of 50 looks for "50Hz".
        Me._Combo6_1.SelectedItem = jk.AcChkCyc.ToString

        If jk.AcFreq = 0 Then
            'デフォルト60に
            jk.AcFreq = 60
        End If
        Me._Combo6_2.SelectedItem = jk.AcFreq.ToString + "Hz"


        If String.IsNullOrEmpty(jk.AcVMcPoint) Then
            'デフォルト+P
            jk.AcVMcPoint = "000P"
        End If
        ' Only the three codes 000P, 000N and 000B change the selection; any other code leaves
        ' _Combo6_3 as it was.
        If jk.AcVMcPoint.Equals("000P") Then
            Me._Combo6_3.SelectedItem = "+P"
        Else
            If jk.AcVMcPoint.Equals("000N") Then
                Me._Combo6_3.SelectedItem = "-P"
            Else
                If jk.AcVMcPoint.Equals("000B") Then
                    Me._Combo6_3.SelectedItem = "P-P"
                End If
            End If
        End If

        ' The record stores the time in tenths and the voltage limit in hundredths: 25 shows as
        ' "2.5" and 1234 as "12.34".
        Me._Text8_0.Text = CStr(jk.AcMsTime / 10)
        Me._Text8_1.Text = CStr(jk.AcVLimit / 100)
    End Sub


    ''' <summary>
    ''' Loads a whole record into the form. Each helper writes only its own controls, and the calls
    ''' run in a fixed order.
    ''' </summary>
    Private Sub decode(ByRef jk As JyoukenAccess.JYOUKEN_TYPE)
        ' The four corrections go in reverse order, from P3 in box 0 down to P0 in box 3. The
        ' format shows 5 as " +5" and -5 as "-5", with no digits for zero.
        Me.Text1(0).Text = VB6.Format(jk.AdjVlimitP3, " +##;-##")
        Me.Text1(1).Text = VB6.Format(jk.AdjVlimitP2, " +##;-##")
        Me.Text1(2).Text = VB6.Format(jk.AdjVlimitP1, " +##;-##")
        Me.Text1(3).Text = VB6.Format(jk.AdjVlimitP0, " +##;-##")


        ss2_decode(jk.Convert(0), 0)
        ss2_decode(jk.Convert(1), 1)
        ss2_decode(jk.Convert(2), 2)
        ss2_decode(jk.Convert(3), 3)
        ss3_decode(jk.TimeBySec(0), 0)
        ss3_decode(jk.TimeBySec(1), 1)
        ss3_decode(jk.TimeBySec(2), 2)
        ss3_decode(jk.TimeBySec(3), 3)

        Me.Text2(0).Text = jk.PrintN1PttnL1
        Me.Text2(1).Text = jk.PrintN1PttnL2
        Me.Text2(2).Text = jk.PrintN1PttnL3
        Me.Text2(3).Text = VB6.Format(jk.PrintDelayStrk(0), "#,###,##0")
        Me.Text2(4).Text = jk.PrintN2PttnL1
        Me.Text2(5).Text = jk.PrintN2PttnL2
        Me.Text2(6).Text = jk.PrintN2PttnL3
        Me.Text2(7).Text = VB6.Format(jk.PrintDelayStrk(1), "#,###,##0")

        Me.Text2(8).Text = jk.PrintS1PttnL1
        Me.Text2(9).Text = jk.PrintS1PttnL2
        Me.Text2(10).Text = jk.PrintS1PttnL3
        Me.Text2(11).Text = VB6.Format(jk.PrintDelayStrk(2), "#,###,##0")
        Me.Text2(12).Text = jk.PrintS2PttnL1
        Me.Text2(13).Text = jk.PrintS2PttnL2
        Me.Text2(14).Text = jk.PrintS2PttnL3
        Me.Text2(15).Text = VB6.Format(jk.PrintDelayStrk(3), "#,###,##0")

        ss4_decode(jk.Judge(0), 0)
        ss4_decode(jk.Judge(1), 1)
        ss4_decode(jk.Judge(2), 2)
        ss4_decode(jk.Judge(3), 3)
        ss4_decode(jk.Judge(4), 4)
        ' AcId goes through the same routine as the five judge sets, into slot 5.
        ss4_decode(jk.AcId, 5)

        opt_decode(jk.opt(0), 0)
        opt_decode(jk.opt(1), 1)
        opt_decode(jk.opt(2), 2)
        ' The three Sk1 records fill grids 0 to 2 of vaSpread5, Sk2 fills grid 3 and Sk3 fills
        ' grid 4.
        sk1_decode(jk.Sk1(0), 0)
        sk1_decode(jk.Sk1(1), 1)
        sk1_decode(jk.Sk1(2), 2)
        sk2_decode(jk.Sk2, 3)
        ' Runs after the option sets and the Sk1 and Sk2 grids are filled, and before the Wl, Sk3
        ' and AC controls are set.
        Call decode_for_sw()

        Me.Combo5(0).SelectedIndex = jk.Wl.Att
        Me.Combo5(1).SelectedIndex = jk.Wl.Sens
        ss6_decode(jk.Wl.Px, 0)

        sk3_decode(jk.Sk3, 4)

        ' ac_decode may write default frequency and polarity values back into jk.
        ac_decode(jk)

    End Sub

    ''' <summary>
    ''' Calls each control routine once per index: three times each for the expression, minimum and
    ''' maximum routines, and five times for sikibetu_control.
    ''' </summary>
    Private Sub decode_for_sw()

        '各機能チェックを入れる
        Call ninni_suusiki_control(0)
        Call ninni_suusiki_control(1)
        Call ninni_suusiki_control(2)

        Call opt_usemin_control(0)
        Call opt_usemin_control(1)
        Call opt_usemin_control(2)
        Call opt_usemax_control(0)
        Call opt_usemax_control(1)
        Call opt_usemax_control(2)
        Call sikibetu_control(0)
        Call sikibetu_control(1)
        Call sikibetu_control(2)
        Call sikibetu_control(3)
        Call sikibetu_control(4)

    End Sub

    ''' <summary>
    ''' Checks row rw of vaSpread2. Only when column 2 holds 1 must the α and β coefficients in
    ''' columns 3 and 4 be present and not both zero. On any failure it switches to tab 0, shows a
    ''' message and returns False.
    ''' </summary>
    Private Function ss2_inpcheck(ByRef rw As Integer) As Boolean

        ss2_inpcheck = False

        Dim Sk_Out As Short
        Dim s As Object
        Dim j As Short
        Dim d1, d2 As Double

        Sk_Out = Me.vaSpread2.Item(1, rw).Value


        s = Me.vaSpread2.Item(2, rw).Value
        j = Val(s)
        '変換式が、出力になっている。
        If j = 1 Then
            'α のチェック

            s = Me.vaSpread2.Item(3, rw).Value
            ' A Nothing cell is turned into an empty string, so the emptiness test below covers
            ' both cases.
            s = If(s Is Nothing, String.Empty, s.ToString())


            If String.IsNullOrEmpty(s) Then
                Me.SSTab1.SelectedIndex = 0
                MsgBox("換算設定で、必要な係数入力αが入力されていません。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
            ' Val returns 0 for text that does not start with a number, so such text passes the
            ' emptiness test but counts as zero below. For example, α "0" with β "0.5" passes,
            ' while both "0" fails.
            d1 = Val(s)


            s = Me.vaSpread2.Item(4, rw).Value
            s = If(s Is Nothing, String.Empty, s.ToString())

            If String.IsNullOrEmpty(s) Then
                Me.SSTab1.SelectedIndex = 0
                MsgBox("換算設定で、必要な係数入力βが入力されていません。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If
            d2 = Val(s)


            If d1 = 0 And d2 = 0 Then
                Me.SSTab1.SelectedIndex = 0
                MsgBox("換算設定で、必要な係数入力が０のままです。", MsgBoxStyle.OkOnly, "入力確認")
                Exit Function
            End If

        End If

        ss2_inpcheck = True

    End Function

    ''' <summary>
    ''' Trims every text box in place, so the trimmed text stays on the form even when the check
    ''' fails. It then applies the checks in order and stops at the first failure.
    ''' </summary>
    Private Function inp_check() As Boolean

        Dim tbx As TextBox

        For Each tbx In Me.Text1
            tbx.Text = Trim(tbx.Text)
        Next tbx
        For Each tbx In Me.Text2
            tbx.Text = Trim(tbx.Text)
        Next tbx
        For Each tbx In Me.Text3
            tbx.Text = Trim(tbx.Text)
        Next tbx
        For Each tbx In Me.Text4
            tbx.Text = Trim(tbx.Text)
        Next tbx
        For Each tbx In Me.Text5
            tbx.Text = Trim(tbx.Text)
        Next tbx
        For Each tbx In Me.Text6
            tbx.Text = Trim(tbx.Text)
        Next tbx
        For Each tbx In Me.Text7
            tbx.Text = Trim(tbx.Text)
        Next tbx

        inp_check = False


        ' Fails only when all four corrections read as zero; one non-zero box is enough to pass.
        If Val(Me.Text1(0).Text) = 0 And Val(Me.Text1(1).Text) = 0 _
               And Val(Me.Text1(2).Text) = 0 And Val(Me.Text1(3).Text) = 0 Then
            Me.SSTab1.SelectedIndex = 0
            MsgBox("制限電圧値の補正入力が、行われていません。", _
                   MsgBoxStyle.OkOnly, "入力確認")
            Exit Function
        End If


        Dim i As Integer

        ' Rows 1 to 4 of vaSpread2 are checked, and the first bad row ends the check with False.
        For i = 1 To 4
            If Not ss2_inpcheck(i) Then Exit Function
        Next i


        inp_check = True

    End Function

End Class
