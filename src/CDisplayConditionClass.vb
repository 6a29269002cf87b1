''' <summary>
''' Maps small integer indices to fixed display texts, field keys, type codes and format strings for
''' judgement results, numeric conditions, display columns and aggregation methods, and holds the
''' settings object that collects chosen columns with their SQL and grouping. Each lookup function
''' takes an index and an optional mode: mode 0 selects the on-screen text and other modes select a
''' key or attribute of the same entry, so the index order is the contract between callers and these
''' tables. DISPLAY_PARAM is filled by calling disp_item four times for one index and converting the
''' type code through GetFieldType. SYUKEI_PARAM derives its caption, string eligibility and number
''' formatting from the chosen method, and shuukei_func and GetList both build it from the same
''' seven methods. DisplayConditionType owns the column and group-by lists, creates them in its
''' constructor and empties them in place in Clear.
''' </summary>
Module ComboList
    ''' <summary>
    ''' Returns a judgement entry for idx 0 to 19. Mode 0 gives the caption ending with the code in
    ''' parentheses, and any other mode gives only that two-letter code, so idx 3 gives "制限電圧上限(SU)"
    ''' for mode 0 and "SU" for mode 1. Both parameters are ByRef, but neither is assigned, so the
    ''' caller's variables stay unchanged.
    ''' </summary>
    Public Function hantei_naiyou(ByRef idx As Short, Optional ByRef mode As Short = 0) As String
        ' Only mode 0 is tested, so mode 1, 2 or -1 all take the Else branch and return the short
        ' code.
        Select Case idx
            Case 0 : If mode = 0 Then Return "制限電圧:欠け(ES)" Else Return "ES"
            Case 1 : If mode = 0 Then Return "ＡＣ測定:欠け(ED)" Else Return "ED"
            Case 2 : If mode = 0 Then Return "測定異常(NG)" Else Return "NG"
            Case 3 : If mode = 0 Then Return "制限電圧上限(SU)" Else Return "SU"
            Case 4 : If mode = 0 Then Return "制限電圧下限(SD)" Else Return "SD"
            Case 5 : If mode = 0 Then Return "最終AC上限(AU)" Else Return "AU"
            Case 6 : If mode = 0 Then Return "最終AC下限(AD)" Else Return "AD"
            Case 7 : If mode = 0 Then Return "制限電圧比AC上限(IU)" Else Return "IU"
            Case 8 : If mode = 0 Then Return "制限電圧比AC下限(ID)" Else Return "ID"
            Case 9 : If mode = 0 Then Return "任意数式1上限(U1)" Else Return "U1"
            Case 10 : If mode = 0 Then Return "任意数式2上限(U2)" Else Return "U2"
            Case 11 : If mode = 0 Then Return "任意数式3上限(U3)" Else Return "U3"
            Case 12 : If mode = 0 Then Return "任意数式1下限(D1)" Else Return "D1"
            Case 13 : If mode = 0 Then Return "任意数式2下限(D2)" Else Return "D2"
            Case 14 : If mode = 0 Then Return "任意数式3下限(D3)" Else Return "D3"
            Case 15 : If mode = 0 Then Return "識別外(OS)" Else Return "OS"
            Case 16 : If mode = 0 Then Return "ﾜｯﾄﾛｽ通信異常(WC)" Else Return "WC"
            Case 17 : If mode = 0 Then Return "ﾜｯﾄﾛｽ無効ﾃﾞｰﾀ(WI)" Else Return "WI"
            Case 18 : If mode = 0 Then Return "ﾜｯﾄﾛｽ上限(WU)" Else Return "WU"
            Case 19 : If mode = 0 Then Return "ﾜｯﾄﾛｽ下限(WD)" Else Return "WD"
            ' Indices outside 0 to 19, including negative ones, return an empty string, so the
            ' result is never Nothing.
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Returns a numeric condition entry for idx 0 to 28: mode 0 gives the on-screen caption and
    ''' any other mode gives a field-style key, so idx 4 gives "制限電圧比" or "VsVd". Each key returned
    ''' here also appears as a mode 1 field name in disp_item, for example "VsA", "CalcOpt1" and
    ''' "Sk3Text".
    ''' </summary>
    Public Function suuchi_jyouken(ByRef idx As Short, Optional ByRef mode As Short = 0) As String
        Select Case idx
            Case 0 : If mode = 0 Then Return "制限電圧 電流値" Else Return "VsA"
            Case 1 : If mode = 0 Then Return "制限電圧値" Else Return "Vs"
            Case 2 : If mode = 0 Then Return "動作電圧 peak値" Else Return "VdP"
            Case 3 : If mode = 0 Then Return "動作電圧 rms値" Else Return "VdR"
            Case 4 : If mode = 0 Then Return "制限電圧比" Else Return "VsVd"
            Case 5 : If mode = 0 Then Return "任意数式１" Else Return "CalcOpt1"
            Case 6 : If mode = 0 Then Return "任意数式２" Else Return "CalcOpt2"
            Case 7 : If mode = 0 Then Return "任意数式３" Else Return "CalcOpt3"
            Case 8 : If mode = 0 Then Return "識別区分" Else Return "Sk2Use"
            Case 9 : If mode = 0 Then Return "判定級数" Else Return "KyuuNo"
            Case 10 : If mode = 0 Then Return "搬送先" Else Return "DelivNo"
            Case 11 : If mode = 0 Then Return "制限電圧 測定ﾌﾗｸﾞ" Else Return "VsFlag"
            Case 12 : If mode = 0 Then Return "動作電圧 測定ﾌﾗｸﾞ" Else Return "VdFlag"
            Case 13 : If mode = 0 Then Return "制限電圧 条件Ver." Else Return "VsUpdateVer"
            Case 14 : If mode = 0 Then Return "動作電圧 条件Ver." Else Return "VdUpdateVer"
            Case 15 : If mode = 0 Then Return "制限電圧 V5kA 値" Else Return "VsV5kA"
            Case 16 : If mode = 0 Then Return "制限電圧 V10kA 値" Else Return "VsV10kA"
            Case 17 : If mode = 0 Then Return "動作電圧 V1mA peak" Else Return "VdV1mAP"
            Case 18 : If mode = 0 Then Return "動作電圧 V2mA peak" Else Return "VdV2mAP"
            Case 19 : If mode = 0 Then Return "動作電圧 V3mA peak" Else Return "VdV3mAP"
            Case 20 : If mode = 0 Then Return "動作電圧 V5mA peak" Else Return "VdV5mAP"
            Case 21 : If mode = 0 Then Return "動作電圧 V1mA rms" Else Return "VdV1mAR"
            Case 22 : If mode = 0 Then Return "動作電圧 V2mA rms" Else Return "VdV2mAR"
            Case 23 : If mode = 0 Then Return "動作電圧 V3mA rms" Else Return "VdV3mAR"
            Case 24 : If mode = 0 Then Return "動作電圧 V5mA rms" Else Return "VdV5mAR"
            ' Captions can differ from disp_item for the same key: here idx 25 reads "動作電流 Id",
            ' while disp_item idx 39 reads "動作電流 AcId" for the same key "AcId".
            Case 25 : If mode = 0 Then Return "動作電流 Id" Else Return "AcId"
            Case 26 : If mode = 0 Then Return "ﾜｯﾄﾛｽ電力 Px" Else Return "WlPx"
            ' Indices 9 and 27 both yield the key "KyuuNo", with different captions, so mapping a
            ' key back to an index is not unique.
            Case 27 : If mode = 0 Then Return "ＥＣ識別 ｸﾗｽNo." Else Return "KyuuNo"
            Case 28 : If mode = 0 Then Return "ＥＣ識別 ｸﾗｽ記号" Else Return "Sk3Text"
            ' Out-of-range idx returns "" for every mode.
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Describes display column idx 0 to 42 through four modes: 0 is the column caption, 1 the
    ''' field name, 2 a type code ("0", "1" or "2") and 3 a format string. Unlike the other lookups,
    ''' each mode is matched exactly, so a mode above 3 or below 0 leaves sTmp unassigned and the
    ''' function returns Nothing for a valid idx.
    ''' </summary>
    Public Function disp_item(ByRef idx As Short, Optional ByRef mode As Short = 0) As String
        ' Declared without an initial value, so it stays Nothing unless a branch assigns it.
        Dim sTmp As String
        Select Case idx
            ' Indices 0 to 2, 32 to 38 and 42 use type code "0", which GetFieldType turns into
            ' STRING_TYPE, and their format is also "0".
            Case 0
                If mode = 0 Then
                    sTmp = "試験名称"
                ElseIf mode = 1 Then
                    sTmp = "Kishu"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 1
                If mode = 0 Then
                    sTmp = "機種名"
                ElseIf mode = 1 Then
                    sTmp = "KishuPrint"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 2
                If mode = 0 Then
                    sTmp = "製造ﾛｯﾄ"
                ElseIf mode = 1 Then
                    sTmp = "LotMaker"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            ' Indices 3 and 4 use type code "1" with format "0", so they are numeric columns with
            ' a format that has no decimal places.
            Case 3
                If mode = 0 Then
                    sTmp = "試験ﾛｯﾄ"
                ElseIf mode = 1 Then
                    sTmp = "LotTest"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 4
                If mode = 0 Then
                    sTmp = "素子No."
                ElseIf mode = 1 Then
                    sTmp = "SosiSNo"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 5
                If mode = 0 Then
                    sTmp = "試験日"
                ElseIf mode = 1 Then
                    sTmp = "DateStart"
                ElseIf mode = 2 Then
                    ' Indices 5 and 17 are the only entries with type code "2", which GetFieldType
                    ' maps to DATE_TYPE. Their formats, "yy/mm/dd hh:nn" here and "hh:nn" at idx
                    ' 17, are returned as written.
                    sTmp = "2"
                ElseIf mode = 3 Then
                    sTmp = "yy/mm/dd hh:nn"
                End If
            Case 6
                If mode = 0 Then
                    sTmp = "識別区分"
                ElseIf mode = 1 Then
                    sTmp = "Sk2Use"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 7
                If mode = 0 Then
                    sTmp = "制限電圧 電流値"
                ElseIf mode = 1 Then
                    sTmp = "VsA"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 8
                If mode = 0 Then
                    sTmp = "制限電圧値"
                ElseIf mode = 1 Then
                    sTmp = "Vs"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 9
                If mode = 0 Then
                    sTmp = "動作電圧 peak値"
                ElseIf mode = 1 Then
                    sTmp = "VdP"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 10
                If mode = 0 Then
                    sTmp = "制限電圧比"
                ElseIf mode = 1 Then
                    sTmp = "VsVd"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    ' Format "0.000" gives three decimals. Index 39 uses the same format, indices
                    ' 12 to 14 use four decimals, and most measured values use two.
                    sTmp = "0.000"
                End If
            Case 11
                If mode = 0 Then
                    sTmp = "動作電圧 rms値"
                ElseIf mode = 1 Then
                    sTmp = "VdR"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 12
                If mode = 0 Then
                    sTmp = "任意数式１"
                ElseIf mode = 1 Then
                    sTmp = "CalcOpt1"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.0000"
                End If
            Case 13
                If mode = 0 Then
                    sTmp = "任意数式２"
                ElseIf mode = 1 Then
                    sTmp = "CalcOpt2"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.0000"
                End If
            Case 14
                If mode = 0 Then
                    sTmp = "任意数式３"
                ElseIf mode = 1 Then
                    sTmp = "CalcOpt3"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.0000"
                End If
            Case 15
                If mode = 0 Then
                    sTmp = "判定級数"
                ElseIf mode = 1 Then
                    sTmp = "KyuuNo"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 16
                If mode = 0 Then
                    sTmp = "搬送先"
                ElseIf mode = 1 Then
                    sTmp = "DelivNo"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 17
                If mode = 0 Then
                    sTmp = "装置排出時刻"
                ElseIf mode = 1 Then
                    sTmp = "DateExit"
                ElseIf mode = 2 Then
                    sTmp = "2"
                ElseIf mode = 3 Then
                    sTmp = "hh:nn"
                End If
            Case 18
                If mode = 0 Then
                    sTmp = "制限電圧 測定ﾌﾗｸﾞ"
                ElseIf mode = 1 Then
                    sTmp = "VsFlag"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 19
                If mode = 0 Then
                    sTmp = "動作電圧 測定ﾌﾗｸﾞ"
                ElseIf mode = 1 Then
                    sTmp = "VdFlag"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 20
                If mode = 0 Then
                    sTmp = "制限電圧 条件Ver."
                ElseIf mode = 1 Then
                    sTmp = "VsUpdateVer"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 21
                If mode = 0 Then
                    sTmp = "動作電圧 条件Ver."
                ElseIf mode = 1 Then
                    sTmp = "VdUpdateVer"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 22
                If mode = 0 Then
                    sTmp = "制限電圧 V5kA 値"
                ElseIf mode = 1 Then
                    sTmp = "VsV5kA"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 23
                If mode = 0 Then
                    sTmp = "制限電圧 V10kA 値"
                ElseIf mode = 1 Then
                    sTmp = "VsV10kA"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 24
                If mode = 0 Then
                    sTmp = "動作電圧 V1mA peak"
                ElseIf mode = 1 Then
                    sTmp = "VdV1mAP"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 25
                If mode = 0 Then
                    sTmp = "動作電圧 V2mA peak"
                ElseIf mode = 1 Then
                    sTmp = "VdV2mAP"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 26
                If mode = 0 Then
                    sTmp = "動作電圧 V3mA peak"
                ElseIf mode = 1 Then
                    sTmp = "VdV3mAP"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 27
                If mode = 0 Then
                    sTmp = "動作電圧 V5mA peak"
                ElseIf mode = 1 Then
                    sTmp = "VdV5mAP"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 28
                If mode = 0 Then
                    sTmp = "動作電圧 V1mA rms"
                ElseIf mode = 1 Then
                    sTmp = "VdV1mAR"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 29
                If mode = 0 Then
                    sTmp = "動作電圧 V2mA rms"
                ElseIf mode = 1 Then
                    sTmp = "VdV2mAR"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 30
                If mode = 0 Then
                    sTmp = "動作電圧 V3mA rms"
                ElseIf mode = 1 Then
                    sTmp = "VdV3mAR"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 31
                If mode = 0 Then
                    sTmp = "動作電圧 V5mA rms"
                ElseIf mode = 1 Then
                    sTmp = "VdV5mAR"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 32
                If mode = 0 Then
                    sTmp = "入側印字 L1"
                ElseIf mode = 1 Then
                    sTmp = "Print1PttnL1"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 33
                If mode = 0 Then
                    sTmp = "入側印字 L2"
                ElseIf mode = 1 Then
                    sTmp = "Print1PttnL2"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 34
                If mode = 0 Then
                    sTmp = "入側印字 L3"
                ElseIf mode = 1 Then
                    sTmp = "Print1PttnL3"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 35
                If mode = 0 Then
                    sTmp = "出側印字 L1"
                ElseIf mode = 1 Then
                    sTmp = "Print2PttnL1"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 36
                If mode = 0 Then
                    sTmp = "出側印字 L2"
                ElseIf mode = 1 Then
                    sTmp = "Print2PttnL2"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 37
                If mode = 0 Then
                    sTmp = "出側印字 L3"
                ElseIf mode = 1 Then
                    sTmp = "Print2PttnL3"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 38
                If mode = 0 Then
                    sTmp = "判定内容"
                ElseIf mode = 1 Then
                    sTmp = "JudgText"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 39
                If mode = 0 Then
                    sTmp = "動作電流 AcId"
                ElseIf mode = 1 Then
                    sTmp = "AcId"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.000"
                End If
            Case 40
                If mode = 0 Then
                    sTmp = "ﾜｯﾄﾛｽ電力 Px"
                ElseIf mode = 1 Then
                    sTmp = "WlPx"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0.00"
                End If
            Case 41
                If mode = 0 Then
                    sTmp = "ＥＣ識別ﾌﾗｸﾞ"
                ElseIf mode = 1 Then
                    sTmp = "Sk3Use"
                ElseIf mode = 2 Then
                    sTmp = "1"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            Case 42
                If mode = 0 Then
                    sTmp = "ＥＣ識別 記号"
                ElseIf mode = 1 Then
                    sTmp = "Sk3Text"
                ElseIf mode = 2 Then
                    sTmp = "0"
                ElseIf mode = 3 Then
                    sTmp = "0"
                End If
            ' An unknown idx yields "" for every mode, and GetFieldType reads that empty type code
            ' as DATE_TYPE.
            Case Else
                sTmp = ""
        End Select
        Return sTmp
    End Function

    ''' <summary>
    ''' Converts idx 0 to 6 into a new SYUKEI_PARAM whose method has the same numeric value, because
    ''' SYUKEI_METHOD runs from COUNT = 0 to SUM = 6 in this order. The mode parameter is accepted
    ''' but never read. Each call builds a fresh object, so changing a returned instance does not
    ''' affect later calls.
    ''' </summary>
    Public Function shuukei_func(ByRef idx As Short, Optional ByRef mode As Short = 0) As DisplayConditionType.SYUKEI_PARAM
        Select Case idx
            Case 0
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.COUNT)
            Case 1
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.MAX)
            Case 2
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.MIN)
            Case 3
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.AVG)
            Case 4
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.STDEVP)
            Case 5
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.VARP)
            Case 6
                Return New ServerView.DisplayConditionType.SYUKEI_PARAM(ServerView.DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.SUM)
            ' Any other idx returns Nothing instead of an object, so the result has to be checked
            ' before its members are used.
            Case Else
                Return Nothing
        End Select
    End Function

End Module
''' <summary>
''' ディスプレイ設定情報データクラス
''' </summary>
Class DisplayConditionType

    ''' <summary>
    ''' 表示項目データクラス
    ''' </summary>
    Public Class DISPLAY_PARAM

        ''' <summary>
        ''' フィールドタイプ
        ''' </summary>
        Public Enum FIELD_TYPE
            ''' <summary>
            ''' NUMERIC_TYPE is 0, while disp_item marks string columns with "0". The type codes are
            ''' therefore not enum values and must go through GetFieldType rather than a numeric
            ''' cast.
            ''' </summary>
            NUMERIC_TYPE = 0
            STRING_TYPE
            DATE_TYPE
        End Enum

        ''' <summary>
        ''' Leaves every property at its default: Title, FieldName, Format and SyukeiParam are
        ''' Nothing, and FieldType is NUMERIC_TYPE.
        ''' </summary>
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Fills the column from four disp_item lookups for the same index, in this order: caption,
        ''' field name, type code and format. Index 9 gives Title "動作電圧 peak値", FieldName "VdP",
        ''' FieldType NUMERIC_TYPE from code "1", and Format "0.00". SyukeiParam is not set here and
        ''' stays Nothing.
        ''' </summary>
        Public Sub New(ByVal index As Integer)
            ' index is an Integer, while disp_item takes a ByRef Short, so the value is converted
            ' to Short for each of the four calls.
            Title = disp_item(index)
            FieldName = disp_item(index, 1)
            FieldType = GetFieldType(disp_item(index, 2))
            Format = disp_item(index, 3)
        End Sub
        ''' <summary>
        ''' Maps disp_item type codes to FIELD_TYPE. "0" becomes STRING_TYPE, "1" becomes
        ''' NUMERIC_TYPE, and every other value, including "2", "" and Nothing, becomes DATE_TYPE.
        ''' </summary>
        Public Shared Function GetFieldType(ByVal str As String) As FIELD_TYPE
            Select Case str
                Case "0"
                    Return FIELD_TYPE.STRING_TYPE
                Case "1"
                    Return FIELD_TYPE.NUMERIC_TYPE
                ' Because the fallback is DATE_TYPE, an unknown column index, for which disp_item
                ' returns "", ends up typed as a date.
                Case Else
                    Return FIELD_TYPE.DATE_TYPE
            End Select
        End Function
        ''' <summary>
        ''' Title, FieldName and Format hold the disp_item results for modes 0, 1 and 3 as strings,
        ''' and FieldType holds the converted mode 2 code.
        ''' </summary>
        Public Property Title As String
        Public Property FieldName As String
        Public Property FieldType As FIELD_TYPE
        Public Property Format As String
        ''' <summary>集計情報</summary>
        Public Property SyukeiParam As SYUKEI_PARAM

    End Class

    ''' <summary>
    ''' 集計パラメータークラス
    ''' </summary>
    Public Class SYUKEI_PARAM

        ''' <summary>
        ''' Values 0 to 6 match the idx order accepted by shuukei_func and the order in which
        ''' GetList builds its entries.
        ''' </summary>
        Public Enum SYUKEI_METHOD
            COUNT = 0
            MAX
            MIN
            AVG
            STDEVP
            VARP
            SUM
        End Enum

        ''' <summary>
        ''' Stores the method and sets the other properties from it: the caption, whether the method
        ''' may be applied to string columns, a numeric format and a conversion flag. Only COUNT,
        ''' MAX and MIN set IsStringSyukeiOk to True.
        ''' </summary>
        Public Sub New(ByVal syukeiMothod As SYUKEI_METHOD)
            SyukeiMethod = syukeiMothod
            Select Case SyukeiMethod
                ' COUNT uses format "0", so a count is formatted as a whole number, and it sets
                ' IsNumericConvert to True.
                Case SYUKEI_METHOD.COUNT
                    DisplayName = ("個数")
                    IsStringSyukeiOk = True
                    NumericFormat = "0"
                    IsNumericConvert = True
                ' MAX, MIN and AVG are the three methods that leave NumericFormat empty and set
                ' IsNumericConvert to False.
                Case SYUKEI_METHOD.MAX
                    DisplayName = "最大値"
                    IsStringSyukeiOk = True
                    NumericFormat = String.Empty
                    IsNumericConvert = False
                Case SYUKEI_METHOD.MIN
                    DisplayName = "最小値"
                    IsStringSyukeiOk = True
                    NumericFormat = String.Empty
                    IsNumericConvert = False
                Case SYUKEI_METHOD.AVG
                    DisplayName = "平均"
                    IsStringSyukeiOk = False
                    NumericFormat = String.Empty
                    IsNumericConvert = False
                ' STDEVP and VARP are the only methods with format "0.0000", which gives four
                ' decimals.
                Case SYUKEI_METHOD.STDEVP
                    DisplayName = "標準偏差"
                    IsStringSyukeiOk = False
                    NumericFormat = "0.0000"
                    IsNumericConvert = True
                Case SYUKEI_METHOD.VARP
                    DisplayName = "分散"
                    IsStringSyukeiOk = False
                    NumericFormat = "0.0000"
                    IsNumericConvert = True
                ' SUM sets IsNumericConvert to True but leaves NumericFormat empty, unlike COUNT,
                ' STDEVP and VARP.
                Case SYUKEI_METHOD.SUM
                    DisplayName = "合計"
                    IsStringSyukeiOk = False
                    NumericFormat = String.Empty
                    IsNumericConvert = True
                ' Reached only by a value outside the seven enum members, for example an integer
                ' cast to SYUKEI_METHOD. It gives an empty caption and disallows string columns.
                Case Else
                    DisplayName = String.Empty
                    IsStringSyukeiOk = False
                    NumericFormat = String.Empty
                    IsNumericConvert = True
            End Select
        End Sub
        Public Property DisplayName As String
        Public Property SyukeiMethod As SYUKEI_METHOD
        Public Property IsStringSyukeiOk As Boolean
        Public Property IsNumericConvert As Boolean
        Public Property NumericFormat As String
        ''' <summary>
        ''' Builds one SYUKEI_PARAM per method in enum order, so the unfiltered list has seven
        ''' entries. With isString True it keeps only the entries whose IsStringSyukeiOk is True,
        ''' giving COUNT, MAX and MIN in that order, since Where keeps the source order. Every call
        ''' builds a new list and new objects.
        ''' </summary>
        Public Shared Function GetList(ByVal isString As Boolean) As List(Of SYUKEI_PARAM)
            Dim tmp As New List(Of SYUKEI_PARAM) From {
                New SYUKEI_PARAM(SYUKEI_METHOD.COUNT),
                New SYUKEI_PARAM(SYUKEI_METHOD.MAX),
                New SYUKEI_PARAM(SYUKEI_METHOD.MIN),
                New SYUKEI_PARAM(SYUKEI_METHOD.AVG),
                New SYUKEI_PARAM(SYUKEI_METHOD.STDEVP),
                New SYUKEI_PARAM(SYUKEI_METHOD.VARP),
                New SYUKEI_PARAM(SYUKEI_METHOD.SUM)
            }
            If isString Then
                tmp = tmp.Where(Function(data) data.IsStringSyukeiOk).ToList
            End If
            Return tmp
        End Function
        ''' <summary>
        ''' Same as GetList(False): all seven methods, unfiltered.
        ''' </summary>
        Public Shared Function GetList() As List(Of SYUKEI_PARAM)
            Return GetList(False)
        End Function

    End Class

    ''' <summary>
    ''' Creates both lists here, so Clear can empty them without creating them first. The SQL
    ''' strings and the title stay Nothing until they are set.
    ''' </summary>
    Public Sub New()
        Me.DisplayParamList = New List(Of DISPLAY_PARAM)
        Me.GroupByList = New List(Of String)
    End Sub
    ''' <summary>
    ''' Clear sets it to 0, and nothing else in this class reads or writes it.
    ''' </summary>
    Public Property cnt As Integer
    ''' <summary>
    ''' 表示項目リスト
    ''' </summary>
    Public Property DisplayParamList As List(Of DISPLAY_PARAM)
    ''' <summary>本体SQL</summary>
    Public Property MainSQL As String
    ''' <summary>件数カウント用SQL</summary>
    Public Property CountSQL As String
    ''' <summary>集計項目</summary>
    Public Property GroupByList As List(Of String)
    ''' <summary>画面タイトル</summary>
    Public Property form_title As String
    ''' <summary>集計フラグ</summary>
    Public Property IsGrouping As Boolean
    ''' <summary>
    ''' Resets the object for reuse: cnt becomes 0, both lists are emptied in place, and the two SQL
    ''' strings and the title become String.Empty rather than Nothing. IsGrouping is not touched and
    ''' keeps its previous value.
    ''' </summary>
    Public Sub Clear()
        cnt = 0
        ' The list objects are emptied rather than replaced, so any other reference to the same
        ' list also sees it empty.
        Me.DisplayParamList.Clear()
        Me.GroupByList.Clear()
        Me.MainSQL = String.Empty
        Me.CountSQL = String.Empty
        Me.form_title = String.Empty
    End Sub

End Class
