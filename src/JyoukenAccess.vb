' Converts measurement-condition records between the in-memory JYOUKEN_TYPE structure and their
' stored form, in which nested arrays and sub-records are packed into comma-separated text
' columns. Reading goes through decode_jyouken, which hands each packed column to a small decode_*
' parser. Writing goes through jyouken_to_entity or jyouken_to_rs and the matching encode_*
' functions, so each encoder/decoder pair must agree on token order and element count. Structures
' that hold arrays must have Initialize run, directly or through clear_jyouken, before any parser
' or encoder touches them. Init_Jyouken fills the shared field-name table in the same order the
' positional string-array converters use.
Imports Microsoft.VisualBasic.Compatibility

Module JyoukenAccess
    ' 条件データベースアクセス
    ' 処理概要：条件データベースへのアクセスを行う。
    ' 備考　　：なし
#Region "データ型定義"
    ''' <summary>
    ''' Holds sixteen single-digit switches; VBFixedArray(15) gives bounds 0 to 15. Sw stays Nothing
    ''' until Initialize runs ReDim, so reading or writing Sw before that raises a
    ''' NullReferenceException. It is stored as a 16-character digit string through decode_sw16 and
    ''' encode_sw16.
    ''' </summary>
    Structure SW16_TYPE
        <VBFixedArray(15)> Dim Sw() As Short  '16個のスイッチ用
        Public Sub Initialize()
            ReDim Sw(15)
        End Sub
    End Structure
    ''' <summary>
    ''' One element of a Sk1 or Sk2 block list. encode_idd packs it as three comma-terminated tokens
    ''' in the order Use, Param1, Param2, and decode_idd reads them back in that order.
    ''' </summary>
    Structure IDD_TYPE
        Dim Use As Short        '0:使用しない　1:使用する
        Dim Param1 As Double
        Dim Param2 As Double
    End Structure
    ''' <summary>
    ''' Element of the Convert list, packed as four tokens in the order Use, OpFix, Param1, Param2.
    ''' set_default_jyouken stores 3 and 4 in OpFix, so OpFix is not limited to 0 and 1.
    ''' </summary>
    Structure IIDD_TYPE
        Dim Use As Short        '0:使用しない　1:使用する(Param1 Param2)
        Dim OpFix As Short      '0:値はオペレータ入力　1:値は固定入力
        Dim Param1 As Double
        Dim Param2 As Double
    End Structure
    ''' <summary>
    ''' Two flag/value pairs, packed as four tokens in declaration order. This type is used for the
    ''' five Judge entries and for the single AcId and Wl.Px records.
    ''' </summary>
    Structure IDID_TYPE
        Dim Use1 As Short        '0:使用しない　1:使用する
        Dim Param1 As Double
        Dim Use2 As Short        '0:使用しない　1:使用する
        Dim Param2 As Double
    End Structure
    ''' <summary>
    ''' Element of the Sk3 block list, packed as five tokens: Use, classtxt, stacker, Param1,
    ''' Param2. classtxt is the only token kept as text rather than passed through Val. Because the
    ''' decoder splits on every comma, classtxt must not contain one.
    ''' </summary>
    Structure ITIDD_TYPE
        Dim Use As Short        '0:未登録　1:使用する
        Dim classtxt As String
        Dim stacker As Short
        Dim Param1 As Double
        Dim Param2 As Double
    End Structure
    ''' <summary>
    ''' A block with its own Use flag and idx plus three IDD_TYPE elements, since VBFixedArray(2)
    ''' gives indices 0 to 2. Every encoder and decoder call in this module passes cnt = 3 for it.
    ''' </summary>
    Structure SK1_TYPE
        Dim Use As Short
        Dim idx As Short
        <VBFixedArray(2)> Dim Blk() As IDD_TYPE
        Public Sub Initialize()
            ReDim Blk(2)
        End Sub
    End Structure
    ''' <summary>
    ''' Same shape as SK1_TYPE but with thirteen elements (indices 0 to 12). Every call in this
    ''' module passes cnt = 13 for it.
    ''' </summary>
    Structure SK2_TYPE
        Dim Use As Short
        Dim idx As Short
        <VBFixedArray(12)> Dim Blk() As IDD_TYPE
        Public Sub Initialize()
            ReDim Blk(12)
        End Sub
    End Structure
    ''' <summary>
    ''' Holds 31 ITIDD_TYPE elements (indices 0 to 30). Every encode and decode call in this module
    ''' passes cnt = 31 for it.
    ''' </summary>
    Structure SK3_TYPE
        Dim Use As Short
        Dim idx As Short
        <VBFixedArray(30)> Dim Blk() As ITIDD_TYPE
        Public Sub Initialize()
            ReDim Blk(30)
        End Sub
    End Structure
    ''' <summary>
    ''' One of three general options. Its numbers are stored in two packed columns: UseMin, OpMin,
    ''' UseMax, OpMax through the min/max coders, and Idx1, p1, Idx2, p2 through the idx/param
    ''' coders. Use, txt and OpFix are stored as separate columns.
    ''' </summary>
    Structure OPTSET_TYPE
        Dim Use As Short
        Dim txt As String
        Dim UseMin As Short      '0:未使用　1:使用
        Dim UseMax As Short
        Dim OpMin As Double     '最低値
        Dim OpMax As Double     '最高値
        Dim Idx1 As Short       '0:0.1℃->, 1:11<-19.9℃, 2:V, 3:mA, 4:%, 5:vM_coe, 6:C_ofs, 7:HT_ofs
        Dim Idx2 As Short
        Dim p1 As Double     '計算パラメータ
        Dim p2 As Double
        Dim OpFix As Short      '0:値はオペレータ入力　1:値は固定入力
    End Structure
    ''' <summary>
    ''' Att and Sens share one two-token column through encode_ii and decode_ii. Px is stored in a
    ''' separate four-token column.
    ''' </summary>
    Structure WL_TYPE
        Dim Att As Short
        Dim Sens As Short
        Dim Px As IDID_TYPE
    End Structure
    ''' <summary>
    ''' Complete condition record for one model (Kishu) at one version (UpdateVer). Its member order
    ''' is mirrored by Jyouken_Fields and by the positional converters decode_jyouken(String()) and
    ''' jyouken_to_rs. A new member therefore has to go in at the same position in all three, with
    ''' JYOUKEN_FIELD_MAX raised to match.
    ''' </summary>
    Structure JYOUKEN_TYPE
        Dim Kishu As String              '機種
        Dim KishuPrint As String              '機種プリント用名称
        Dim ProgramVer As Short            '端末ソフトVer. 14h
        Dim UpdateVer As Double            '更新年月日 Ver.10h
        Dim DateMade As Double            '作成年月日 Ver.10h
        Dim ElemHeight As Short             '素子高さ Ver.10h AutoPGサーバでは使わない
        Dim ElemDia As Short                '素子径 Ver.10h AutoPGサーバでは使わない
        Dim OptionHard As SW16_TYPE
        Dim OptionSoft As SW16_TYPE
        Dim AdjVlimitP3 As Double
        Dim AdjVlimitP2 As Double
        Dim AdjVlimitP1 As Double
        Dim AdjVlimitP0 As Double
        <VBFixedArray(3)> Dim Convert() As IIDD_TYPE
        <VBFixedArray(3)> Dim TimeBySec() As Double
        Dim PrintN1PttnL1 As String
        Dim PrintN1PttnL2 As String
        Dim PrintN1PttnL3 As String
        Dim PrintN2PttnL1 As String
        Dim PrintN2PttnL2 As String
        Dim PrintN2PttnL3 As String
        Dim PrintS1PttnL1 As String
        Dim PrintS1PttnL2 As String
        Dim PrintS1PttnL3 As String
        Dim PrintS2PttnL1 As String
        Dim PrintS2PttnL2 As String
        Dim PrintS2PttnL3 As String
        <VBFixedArray(3)> Dim PrintDelayStrk() As Short
        <VBFixedArray(4)> Dim Judge() As IDID_TYPE
        <VBFixedArray(2)> Dim opt() As OPTSET_TYPE
        <VBFixedArray(2)> Dim Sk1() As SK1_TYPE  '通常のサンプル0
        Dim Sk2 As SK2_TYPE  '通常のサンプル1
        Dim AcId As IDID_TYPE
        Dim Wl As WL_TYPE
        Dim Sk3 As SK3_TYPE  'EC
        Dim AcChkCyc As Short               '点検サイクル
        Dim AcEcOut As Short                '低下後出力
        Dim AcMsTime As Short               '測定時間
        Dim AcFreq As Short                 '実行サイクル
        Dim AcVLimit As Short               '試験後V・mA基準
        Dim AcVMcPoint As String           '基準マシン管理番号
        ''' <summary>
        ''' Allocates every array member, including those nested in OptionHard, OptionSoft, each Sk1
        ''' entry, Sk2 and Sk3; a structure made with New or Dim has all of these set to Nothing.
        ''' Calling it again replaces every array with a fresh zeroed one, so earlier contents are
        ''' discarded.
        ''' </summary>
        Public Sub Initialize()
            OptionHard.Initialize()
            OptionSoft.Initialize()
            ReDim Convert(3)
            ReDim TimeBySec(3)
            ReDim PrintDelayStrk(3)
            ReDim Judge(4)
            ReDim opt(2)
            ReDim Sk1(2)
            ' Sk1 is an array of structures, so each element needs its own Initialize. ReDim
            ' Sk1(2) on its own leaves each element's Blk as Nothing.
            For i As Integer = 0 To 2
                Sk1(i).Initialize()
            Next
            Sk2.Initialize()
            Sk3.Initialize()
        End Sub
    End Structure

#End Region   '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
#Region "公開定数定義"
    ''' <summary>
    ''' Highest index of Jyouken_Fields, so the table holds 68 names at indices 0 to 67.
    ''' Init_Jyouken reports success only when its last name lands on this index.
    ''' </summary>
    Public Const JYOUKEN_FIELD_MAX As Short = 67
#End Region   '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
#Region "公開変数定義"
    ''' <summary>
    ''' Field names in storage order, filled by Init_Jyouken. Index i names the value that
    ''' decode_jyouken(String()) reads from dt1(i) and that jyouken_to_rs writes to dt(i).
    ''' </summary>
    Public Jyouken_Fields(JYOUKEN_FIELD_MAX) As String
    ''' <summary>
    ''' Parenthesised, comma-separated list of all field names, built by Init_Jyouken. It stays
    ''' Nothing until Init_Jyouken succeeds.
    ''' </summary>
    Public Jyouken_AllMembers As String
#End Region   '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
#Region "公開関数定義"
    ''' <summary>
    ''' Reads hardware switch 0. get_jyouken_ichiran labels 0 as 5kA, 1 as 10kA and any other value
    ''' as 2.5kA. OptionHard must be initialized first, or Sw is Nothing.
    ''' </summary>
    Public Function get_jk_vs_curr(ByRef jk As JYOUKEN_TYPE) As Short
        Return jk.OptionHard.Sw(0)
    End Function
    ''' <summary>
    ''' Reads hardware switch 1. In the list view 0 means no measurement, 1 means one run and any
    ''' other value means two runs.
    ''' </summary>
    Public Function get_jk_vs_count(ByRef jk As JYOUKEN_TYPE) As Short
        Return jk.OptionHard.Sw(1)
    End Function
    ''' <summary>
    ''' Reads hardware switch 2. The list view labels 0 as no measurement and 1, 2, 3 and 5 with the
    ''' matching V-mA text.
    ''' </summary>
    Public Function get_jk_ac_curr(ByRef jk As JYOUKEN_TYPE) As Short
        Return jk.OptionHard.Sw(2)
    End Function
    ''' <summary>
    ''' Reads hardware switch 3, which set_default_jyouken sets to 1; nothing else in this module
    ''' reads it.
    ''' </summary>
    Public Function get_jk_reverse(ByRef jk As JYOUKEN_TYPE) As Short
        Return jk.OptionHard.Sw(3)
    End Function
    ' 機能: 測定条件のメインデータベース関数の初期化
    ' 引数: なし
    ' 戻値: True=成功, False=失敗
    Public Function Init_Jyouken() As Boolean
        Dim Ret As Boolean = False
        ' num starts at -1, so the first increment puts Kishu at index 0 and each following name
        ' takes the next slot.
        Dim num As Short = -1

        num += 1
        Jyouken_Fields(num) = "Kishu"
        num += 1
        Jyouken_Fields(num) = "KishuPrint"
        num += 1
        Jyouken_Fields(num) = "ProgramVer"
        num += 1
        Jyouken_Fields(num) = "UpdateVer"
        num += 1
        Jyouken_Fields(num) = "DateMade"
        num += 1
        Jyouken_Fields(num) = "ElemHeight"
        num += 1
        Jyouken_Fields(num) = "ElemDia"
        num += 1
        Jyouken_Fields(num) = "OptionHard"
        num += 1
        Jyouken_Fields(num) = "OptionSoft"
        num += 1
        Jyouken_Fields(num) = "AdjVlimitP3"
        num += 1
        Jyouken_Fields(num) = "AdjVlimitP2"
        num += 1
        Jyouken_Fields(num) = "AdjVlimitP1"
        num += 1
        Jyouken_Fields(num) = "AdjVlimitP0"
        num += 1
        Jyouken_Fields(num) = "ConvertList"
        num += 1
        Jyouken_Fields(num) = "TimerList"
        num += 1
        Jyouken_Fields(num) = "PrintN1PttnL1"
        num += 1
        Jyouken_Fields(num) = "PrintN1PttnL2"
        num += 1
        Jyouken_Fields(num) = "PrintN1PttnL3"
        num += 1
        Jyouken_Fields(num) = "PrintN2PttnL1"
        num += 1
        Jyouken_Fields(num) = "PrintN2PttnL2"
        num += 1
        Jyouken_Fields(num) = "PrintN2PttnL3"
        num += 1
        Jyouken_Fields(num) = "PrintS1PttnL1"
        num += 1
        Jyouken_Fields(num) = "PrintS1PttnL2"
        num += 1
        Jyouken_Fields(num) = "PrintS1PttnL3"
        num += 1
        Jyouken_Fields(num) = "PrintS2PttnL1"
        num += 1
        Jyouken_Fields(num) = "PrintS2PttnL2"
        num += 1
        Jyouken_Fields(num) = "PrintS2PttnL3"
        num += 1
        Jyouken_Fields(num) = "PrintDelayStrk"
        num += 1
        Jyouken_Fields(num) = "JudgeList"
        num += 1
        Jyouken_Fields(num) = "Opt1Use"
        num += 1
        Jyouken_Fields(num) = "Opt1Txt"
        num += 1
        Jyouken_Fields(num) = "Opt1MinMax"
        num += 1
        Jyouken_Fields(num) = "Opt1IdxParam"
        num += 1
        Jyouken_Fields(num) = "Opt1Fix"
        num += 1
        Jyouken_Fields(num) = "Opt2Use"
        num += 1
        Jyouken_Fields(num) = "Opt2Txt"
        num += 1
        Jyouken_Fields(num) = "Opt2MinMax"
        num += 1
        Jyouken_Fields(num) = "Opt2IdxParam"
        num += 1
        Jyouken_Fields(num) = "Opt2Fix"
        num += 1
        Jyouken_Fields(num) = "Opt3Use"
        num += 1
        Jyouken_Fields(num) = "Opt3Txt"
        num += 1
        Jyouken_Fields(num) = "Opt3MinMax"
        num += 1
        Jyouken_Fields(num) = "Opt3IdxParam"
        num += 1
        Jyouken_Fields(num) = "Opt3Fix"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk1Use"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk1Idx"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk1List"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk2Use"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk2Idx"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk2List"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk3Use"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk3Idx"
        num += 1
        Jyouken_Fields(num) = "Sk1Blk3List"
        num += 1
        Jyouken_Fields(num) = "Sk2Blk1Use"
        num += 1
        Jyouken_Fields(num) = "Sk2Blk1Idx"
        num += 1
        Jyouken_Fields(num) = "Sk2Blk1List"
        num += 1
        Jyouken_Fields(num) = "AcIdMinMax"
        num += 1
        Jyouken_Fields(num) = "WlAttSens"
        num += 1
        Jyouken_Fields(num) = "WlPxMinMax"
        num += 1
        Jyouken_Fields(num) = "Sk3Blk1Use"
        num += 1
        Jyouken_Fields(num) = "Sk3Blk1Idx"
        num += 1
        Jyouken_Fields(num) = "Sk3Blk1List"
        num += 1
        Jyouken_Fields(num) = "AcChkCyc"
        num += 1
        Jyouken_Fields(num) = "AcEcOut"
        num += 1
        Jyouken_Fields(num) = "AcMsTime"
        num += 1
        Jyouken_Fields(num) = "AcFreq"
        num += 1
        Jyouken_Fields(num) = "AcVLimit"
        num += 1
        Jyouken_Fields(num) = "AcVMcPoint"

        ' With all 68 names assigned, num ends at 67. If the count falls short, the function
        ' returns False and does not build Jyouken_AllMembers. A 69th name would already have
        ' thrown an IndexOutOfRangeException, because the array's upper bound is
        ' JYOUKEN_FIELD_MAX.
        If num = JYOUKEN_FIELD_MAX Then
            ' Resetting the string before the loop keeps a repeated call from doubling the list.
            Jyouken_AllMembers = "("
            ' Builds "(Kishu, KishuPrint, ..., AcVMcPoint)". Every name except the last is
            ' followed by a comma and a space, and the last by the closing parenthesis.
            For i As Short = 0 To JYOUKEN_FIELD_MAX
                If i = JYOUKEN_FIELD_MAX Then
                    Jyouken_AllMembers &= Jyouken_Fields(i) & ")"
                Else
                    Jyouken_AllMembers &= Jyouken_Fields(i) & ", "
                End If
            Next i
            Ret = True
        End If

        Return Ret
    End Function

    ' 機能: SW16_TYPE データ型のデコード
    ' 引数: sw16=SW16_TYPE
    '   src = コード化された文字列
    ' 戻値: なし
    Public Sub decode_sw16(ByRef sw16 As SW16_TYPE, ByRef src As String)
        Dim i As Integer
        Dim sst As String
        Dim v As String

        ' Trimming and then appending sixteen zeros guarantees at least sixteen characters, so a
        ' short or empty source fills the remaining switches with 0. Example: "12" gives Sw(0)=1,
        ' Sw(1)=2 and 0 for the rest. Characters after the sixteenth are ignored.
        sst = Trim(src) & "0000000000000000"
        For i = 1 To 16
            v = Mid(sst, i, 1)
            ' Each character goes through Val on its own, so a space or letter yields 0 and only
            ' values 0 to 9 can appear. sw16.Sw must already be allocated.
            sw16.Sw(i - 1) = Val(v)
        Next
    End Sub
    ' 機能: 浮動小数点配列のデコード
    ' 引数: d()=浮動小数点
    '   sst = コード化された文字列
    '   cnt = 配列要素数
    ' 戻値: なし
    Public Sub decode_dn(ByRef d() As Double, ByRef sst As String, ByRef cnt As Short)
        Dim s As String
        Dim i, lng, ix As Integer
        Dim st As String

        ' All cnt slots are zeroed first, so an empty string clears the array and slots the string
        ' never reaches read as 0. d must hold at least cnt elements.
        For ix = 0 To cnt - 1
            d(ix) = 0
        Next ix
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        ix = 0
        ' Characters collect in s until a comma, and then Val(s) goes into the next slot. Once cnt
        ' values are stored, the rest of the string is ignored. Example with cnt=4: "1.5,2,,3,"
        ' gives 1.5, 2, 0 and 3, since the empty token becomes Val("") = 0.
        For i = 1 To lng
            st = Mid(sst, i, 1)
            If st = "," Then
                d(ix) = Val(s)
                s = ""
                ix += 1
                If ix >= cnt Then Exit Sub
            Else
                s &= st
            End If
        Next
        ' Stores the text after the last comma, which makes a trailing comma optional: with cnt=4,
        ' "1,2" and "1,2," both give 1, 2, 0, 0. This line is reached only when fewer than cnt
        ' commas were seen, so ix is still inside the array.
        d(ix) = Val(s)
    End Sub
    ' 機能: 整数配列のデコード
    ' 引数: d()=整数型の配列
    '   sst = コード化された文字列
    '   cnt = 配列要素数
    ' 戻値: なし
    Public Sub decode_in(ByRef d() As Short, ByRef sst As String, ByRef cnt As Short)
        Dim s As String
        Dim i, lng, ix As Integer
        Dim st As String

        ' Uses the same tokenizing as decode_dn, but Val's Double result is converted to Short.
        ' Fractions are therefore rounded, and a value outside -32768 to 32767 throws an
        ' OverflowException.
        For ix = 0 To cnt - 1
            d(ix) = 0
        Next ix
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        ix = 0
        For i = 1 To lng
            st = Mid(sst, i, 1)
            If st = "," Then
                d(ix) = Val(s)
                s = ""
                ix += 1
                If ix >= cnt Then Exit Sub
            Else
                s &= st
            End If
        Next
        d(ix) = Val(s)
    End Sub
    ' 機能: IDD_TYPE 型データのデコード
    ' 引数：
    '   Idd idd()
    '   左　コード化されたデータ
    '   cnt = データ数
    ' 戻値: なし
    Public Sub decode_idd(ByRef idd() As IDD_TYPE, ByRef sst As String, ByRef cnt As Short)
        Dim s As String
        Dim i, lng, lix, ix As Integer
        Dim pos As Short
        Dim sl As String

        ' Each element takes three tokens. pos is the position inside the current element and lix
        ' is the element. Example with cnt=2: "1,0.5,2,0,0,0," gives element 0 = (1, 0.5, 2) and
        ' element 1 = (0, 0, 0).
        For ix = 0 To cnt - 1
            idd(ix).Use = 0
            idd(ix).Param1 = 0
            idd(ix).Param2 = 0
        Next
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        lix = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                ' pos picks the member that receives the finished token; any pos other than 0 or 1
                ' goes to Param2.
                If pos = 0 Then
                    idd(lix).Use = Val(s)
                ElseIf pos = 1 Then
                    idd(lix).Param1 = Val(s)
                Else
                    idd(lix).Param2 = Val(s)
                End If
                s = ""
                pos += 1
                ' After an element's third token, parsing moves to the next element. The early
                ' exit stops at cnt elements, so surplus tokens never index past the array.
                If pos >= 3 Then
                    pos = 0
                    lix += 1
                    If lix >= cnt Then Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        ' Handles a last token with no trailing comma. Example with cnt=3: "1,0.5" ends with
        ' s="0.5" and pos=1, so element 0 gets Use=1 and Param1=0.5, and Param2 stays 0.
        If pos = 0 Then
            idd(lix).Use = Val(s)
        ElseIf pos = 1 Then
            idd(lix).Param1 = Val(s)
        ElseIf pos = 2 Then
            idd(lix).Param2 = Val(s)
        End If
    End Sub
    ' 機能: IIDD_TYPE データ型のデコード
    ' 引数：
    '   片方向印加設定
    '       あり・なし　：Iyyy, 0=>なし, 1=>あり, 2=>計測値, 9=>未設定
    '       設定値　op1　：-nnn.nn(0.1℃->)
    '       設定値　op2　：nn.n(11<-19.9℃)
    '   方向定義をしない場合：Ihhhh, 0=>定義しない、1=>定義する
    '   連続自動判定補正、 Fhhhh, 0=>しない, 1=>する(Param1 Param2)
    '   左　コード化されたデータ
    '   cnt = データ数
    ' 戻値: なし
    Public Sub decode_iidd(ByRef iidd() As IIDD_TYPE, ByRef sst As String, ByRef cnt As Short)
        Dim s As String
        Dim i, lng, lix, ix As Integer
        Dim pos As Short
        Dim sl As String

        ' Follows the same scheme as decode_idd, with four tokens per element. Example with cnt=2:
        ' "1,0,2.5,3,0,1,0,0," fills element 0 with (1, 0, 2.5, 3) and element 1 with (0, 1, 0,
        ' 0).
        For ix = 0 To cnt - 1
            iidd(ix).Use = 0
            iidd(ix).OpFix = 0
            iidd(ix).Param1 = 0
            iidd(ix).Param2 = 0
        Next
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        lix = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    iidd(lix).Use = Val(s)
                ElseIf pos = 1 Then
                    iidd(lix).OpFix = Val(s)
                ElseIf pos = 2 Then
                    iidd(lix).Param1 = Val(s)
                Else
                    iidd(lix).Param2 = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 4 Then
                    pos = 0
                    lix += 1
                    If lix >= cnt Then Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        ' pos is 0 to 3 here. A string holding exactly cnt complete elements, each ending in a
        ' comma, never reaches this point, because the loop exits first.
        If pos = 0 Then
            iidd(lix).Use = Val(s)
        ElseIf pos = 1 Then
            iidd(lix).OpFix = Val(s)
        ElseIf pos = 2 Then
            iidd(lix).Param1 = Val(s)
        ElseIf pos = 3 Then
            iidd(lix).Param2 = Val(s)
        End If
    End Sub
    ' 機能: IDID_TYPE 型データのデコード
    ' 引数：
    '   Idid idid()
    '   左　コード化されたデータ
    '   cnt = データ数
    ' 戻値: なし
    Public Sub decode_idid(ByRef idid() As IDID_TYPE, ByRef sst As String, ByRef cnt As Short)
        Dim s As String
        Dim i, lng, lix, ix As Integer
        Dim pos As Short
        Dim sl As String

        ' Four tokens per element in the order Use1, Param1, Use2, Param2. Example with cnt=5:
        ' "1,10,0,20," fills Judge(0) with (1, 10, 0, 20) and leaves Judge(1) to Judge(4) at zero.
        For ix = 0 To cnt - 1
            idid(ix).Use1 = 0
            idid(ix).Use2 = 0
            idid(ix).Param1 = 0
            idid(ix).Param2 = 0
        Next
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        lix = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    idid(lix).Use1 = Val(s)
                ElseIf pos = 1 Then
                    idid(lix).Param1 = Val(s)
                ElseIf pos = 2 Then
                    idid(lix).Use2 = Val(s)
                Else
                    idid(lix).Param2 = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 4 Then
                    pos = 0
                    lix += 1
                    If lix >= cnt Then Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        If pos = 0 Then
            idid(lix).Use1 = Val(s)
        ElseIf pos = 1 Then
            idid(lix).Param1 = Val(s)
        ElseIf pos = 2 Then
            idid(lix).Use2 = Val(s)
        ElseIf pos = 3 Then
            idid(lix).Param2 = Val(s)
        End If
    End Sub
    ' 機能: IDID_TYPE 型データを１個デコード
    ' 引数：
    '   Idid idid = デコード先エリア
    '   コード化されたデータ
    ' 戻値: なし
    Public Sub decode_idid_1(ByRef idid As IDID_TYPE, ByRef sst As String)
        Dim s As String
        Dim i, lng As Integer
        Dim pos As Short
        Dim sl As String

        ' Single-record form of decode_idid. It reads at most four tokens and returns as soon as
        ' the fourth is closed by a comma, ignoring anything after it. An empty string leaves all
        ' four members at 0.
        idid.Use1 = 0
        idid.Use2 = 0
        idid.Param1 = 0
        idid.Param2 = 0
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    idid.Use1 = Val(s)
                ElseIf pos = 1 Then
                    idid.Param1 = Val(s)
                ElseIf pos = 2 Then
                    idid.Use2 = Val(s)
                Else
                    idid.Param2 = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 4 Then
                    pos = 0
                    Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        If pos = 0 Then
            idid.Use1 = Val(s)
        ElseIf pos = 1 Then
            idid.Param1 = Val(s)
        ElseIf pos = 2 Then
            idid.Use2 = Val(s)
        ElseIf pos = 3 Then
            idid.Param2 = Val(s)
        End If
    End Sub
    ' 機能: 整数を２個デコード
    ' 引数：
    '   p1, p2
    '   コード化されたデータ
    ' 戻値: なし
    Public Sub decode_ii(ByRef p1 As Short, ByRef p2 As Short, ByRef sst As String)
        Dim s As String
        Dim i, lng As Integer
        Dim pos As Short
        Dim sl As String

        ' Reads two comma-separated Shorts: "3,7," gives p1=3 and p2=7, while "3" alone gives p1=3
        ' and p2=0. Both outputs are ByRef, so decode_jyouken passes Wl.Att and Wl.Sens in
        ' directly.
        p1 = 0
        p2 = 0
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    p1 = Val(s)
                Else
                    p2 = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 2 Then
                    pos = 0
                    Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        If pos = 0 Then
            p1 = Val(s)
        ElseIf pos = 1 Then
            p2 = Val(s)
        End If
    End Sub
    ' 機能: OPTSET_TYPE 型データの最小・最大部のデコード
    ' 引数：
    '   ジェネラルオプション
    '   　最小値使用・不使用
    '   　最小値　OpMin
    '   　最大値使用・不使用
    '   　最大値　OpMax
    '   左　コード化されたデータ
    ' 戻値: なし
    Public Sub decode_optminmax(ByRef optset As OPTSET_TYPE, ByRef sst As String)
        Dim s As String
        Dim i, lng As Integer
        Dim pos As Short
        Dim sl As String

        ' Only the four min/max members are reset and filled; Use, txt, the indexes and OpFix are
        ' left as they were. encode_optminmax writes no trailing comma, so the last value comes
        ' from the branch after the loop. Example: "1,-5.5,0,40" gives UseMin=1, OpMin=-5.5,
        ' UseMax=0, OpMax=40.
        optset.UseMin = 0
        optset.UseMax = 0
        optset.OpMin = 0
        optset.OpMax = 0
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    optset.UseMin = Val(s)
                ElseIf pos = 1 Then
                    optset.OpMin = Val(s)
                ElseIf pos = 2 Then
                    optset.UseMax = Val(s)
                Else
                    optset.OpMax = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 4 Then
                    pos = 0
                    Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        If pos = 0 Then
            optset.UseMin = Val(s)
        ElseIf pos = 1 Then
            optset.OpMin = Val(s)
        ElseIf pos = 2 Then
            optset.UseMax = Val(s)
        ElseIf pos = 3 Then
            optset.OpMax = Val(s)
        End If
    End Sub
    ' 機能: OPTSET_TYPE 型データのインデックスとパラメータのデコード
    ' 引数：
    '   ジェネラルオプション
    '   　インデックス１
    '   　パラメータ１
    '   　インデックス２
    '   　パラメータ２
    '   左　コード化されたデータ
    ' 戻値: なし
    Public Sub decode_optidxparam(ByRef optset As OPTSET_TYPE, ByRef sst As String)
        Dim s As String
        Dim i, lng As Integer
        Dim pos As Short
        Dim sl As String

        ' The indexes reset to -1 rather than 0, so an absent index reads as -1 while an explicit
        ' 0 reads as 0. Tokens arrive in the order Idx1, p1, Idx2, p2. Example: "2,1.5" gives
        ' Idx1=2 and p1=1.5 and leaves Idx2=-1 and p2=0.
        optset.Idx1 = -1
        optset.Idx2 = -1
        optset.p1 = 0
        optset.p2 = 0
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    optset.Idx1 = Val(s)
                ElseIf pos = 1 Then
                    optset.p1 = Val(s)
                ElseIf pos = 2 Then
                    optset.Idx2 = Val(s)
                Else
                    optset.p2 = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 4 Then
                    pos = 0
                    Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        If pos = 0 Then
            optset.Idx1 = Val(s)
        ElseIf pos = 1 Then
            optset.p1 = Val(s)
        ElseIf pos = 2 Then
            optset.Idx2 = Val(s)
        ElseIf pos = 3 Then
            optset.p2 = Val(s)
        End If
    End Sub
    ' 機能: ITIDD_TYPE 型データのデコード
    ' 引数：
    '   Itidd itidd()
    '   左　コード化されたデータ
    ' 戻値: なし
    Public Sub decode_itidd(ByRef itidd() As ITIDD_TYPE, ByRef sst As String, ByRef cnt As Short)
        Dim s As String
        Dim i, lng, lix, ix As Integer
        Dim pos As Short
        Dim sl As String

        ' Five tokens per element. classtxt keeps the raw token text, including any spaces, while
        ' the other four tokens go through Val.
        For ix = 0 To cnt - 1
            itidd(ix).Use = 0
            itidd(ix).classtxt = ""
            itidd(ix).stacker = 0
            itidd(ix).Param1 = 0
            itidd(ix).Param2 = 0
        Next
        If sst = "" Then Exit Sub

        lng = Len(sst)
        s = ""
        pos = 0
        lix = 0
        For i = 1 To lng
            sl = Mid(sst, i, 1)
            If sl = "," Then
                If pos = 0 Then
                    itidd(lix).Use = Val(s)
                ElseIf pos = 1 Then
                    itidd(lix).classtxt = s
                ElseIf pos = 2 Then
                    itidd(lix).stacker = Val(s)
                ElseIf pos = 3 Then
                    itidd(lix).Param1 = Val(s)
                Else
                    itidd(lix).Param2 = Val(s)
                End If
                s = ""
                pos += 1
                If pos >= 5 Then
                    pos = 0
                    lix += 1
                    If lix >= cnt Then Exit Sub
                End If
            Else
                s &= sl
            End If
        Next
        ' pos can only be 0 to 4 here, so the final Else is the Param2 case.
        If pos = 0 Then
            itidd(lix).Use = Val(s)
        ElseIf pos = 1 Then
            itidd(lix).classtxt = s
        ElseIf pos = 2 Then
            itidd(lix).stacker = Val(s)
        ElseIf pos = 3 Then
            itidd(lix).Param1 = Val(s)
        Else
            itidd(lix).Param2 = Val(s)
        End If
    End Sub
    ' 機能: 測定条件構造体をクリア
    ' 引数：
    '   jk=条件構造体
    ' 戻値: なし
    Public Sub clear_jyouken(ByRef jk As JYOUKEN_TYPE)
        ' Initialize must come first, because the decode calls below index into the arrays it
        ' allocates.
        jk.Initialize()
        ' Strings are set to String.Empty so that none is left as Nothing after Initialize.
        jk.Kishu = String.Empty
        jk.KishuPrint = String.Empty
        jk.ProgramVer = 0
        jk.UpdateVer = 0
        jk.DateMade = 0
        jk.ElemHeight = 0
        jk.ElemDia = 0
        ' OPTION_H, OPTION_S を0クリアする
        decode_sw16(jk.OptionHard, String.Empty)
        decode_sw16(jk.OptionSoft, String.Empty)
        jk.AdjVlimitP3 = 0
        jk.AdjVlimitP2 = 0
        jk.AdjVlimitP1 = 0
        jk.AdjVlimitP0 = 0

        ' Called with an empty string, each decoder only runs its zeroing loop. Each cnt must
        ' therefore match the size Initialize gave the array: 4, 4, 4, 5, 3, 13 and 31.
        decode_iidd(jk.Convert, String.Empty, 4)
        decode_dn(jk.TimeBySec, String.Empty, 4)

        jk.PrintN1PttnL1 = String.Empty
        jk.PrintN1PttnL2 = String.Empty
        jk.PrintN1PttnL3 = String.Empty
        jk.PrintN2PttnL1 = String.Empty
        jk.PrintN2PttnL2 = String.Empty
        jk.PrintN2PttnL3 = String.Empty
        jk.PrintS1PttnL1 = String.Empty
        jk.PrintS1PttnL2 = String.Empty
        jk.PrintS1PttnL3 = String.Empty
        jk.PrintS2PttnL1 = String.Empty
        jk.PrintS2PttnL2 = String.Empty
        jk.PrintS2PttnL3 = String.Empty
        decode_in(jk.PrintDelayStrk, String.Empty, 4)
        decode_idid(jk.Judge, String.Empty, 5)
        For i As Short = 0 To 2
            jk.opt(i).Use = 0
            jk.opt(i).txt = ""
            decode_optminmax(jk.opt(i), String.Empty)
            ' decode_optidxparam sets Idx1 and Idx2 to -1, so a cleared record does not have
            ' all-zero options.
            decode_optidxparam(jk.opt(i), String.Empty)
            jk.opt(i).OpFix = 0
        Next
        For i As Short = 0 To 2
            jk.Sk1(i).Use = 0
            jk.Sk1(i).idx = 0
            decode_idd(jk.Sk1(i).Blk, String.Empty, 3)
        Next
        jk.Sk2.Use = 0
        jk.Sk2.idx = 0
        decode_idd(jk.Sk2.Blk, String.Empty, 13)
        jk.AcId.Use1 = 0
        jk.AcId.Param1 = 0
        jk.AcId.Use2 = 0
        jk.AcId.Param2 = 0
        jk.Wl.Att = 0
        jk.Wl.Sens = 0
        jk.Wl.Px.Use1 = 0
        jk.Wl.Px.Param1 = 0
        jk.Wl.Px.Use2 = 0
        jk.Wl.Px.Param2 = 0
        jk.Sk3.Use = 0
        jk.Sk3.idx = 0
        decode_itidd(jk.Sk3.Blk, String.Empty, 31)
        jk.AcChkCyc = 0
        jk.AcEcOut = 0
        jk.AcMsTime = 0
        jk.AcFreq = 0
        jk.AcVLimit = 0
        jk.AcVMcPoint = String.Empty
    End Sub
#Region "データ読み込み"
    ' 機能: 基本設定のデフォルト値を設定
    ' 引数：
    '   jk=条件構造体
    ' 戻値: なし
    Public Sub set_default_jyouken(ByRef jk As JYOUKEN_TYPE)
        '端末ソフトVer. 14h
        jk.ProgramVer = NormalDefine.SikenkiSetting.GetProgramVersion
        ' The UpdateVer set here does not last through saving, because save_jyouken overwrites it
        ' with 1 or with the newest stored version plus one.
        jk.UpdateVer = 0    '更新年月日 Ver.10h
        jk.DateMade = 0     '作成年月日 Ver.10h
        ' Switches 0 to 3 become 0, 1, 1, 1, which the list view shows as 5kA x 1回 and V1mA. No
        ' Initialize runs here, so call clear_jyouken or Initialize first, or Sw is Nothing.
        jk.OptionHard.Sw(0) = 0
        jk.OptionHard.Sw(1) = 1
        jk.OptionHard.Sw(2) = 1
        jk.OptionHard.Sw(3) = 1

        ' Only OpFix changes; each Convert entry keeps its existing Use, Param1 and Param2.
        jk.Convert(0).OpFix = 3
        jk.Convert(1).OpFix = 3
        jk.Convert(2).OpFix = 3
        jk.Convert(3).OpFix = 4
    End Sub
    ' 機能: データベースの項目を構造体にデコード
    ' 引数：
    '   jk=条件構造体
    '   dt1=読み込みに使用する変数
    ' 戻値: なし
    Public Sub decode_jyouken(ByRef jk As JYOUKEN_TYPE, ByRef dt1() As String)
        Dim i As Short

        ' i walks dt1 from index 0 in the order of Jyouken_Fields and jyouken_to_rs, so dt1 must
        ' hold at least 68 entries (indices 0 to 67). Numeric slots go through Val, so non-numeric
        ' text becomes 0, and Short members round the parsed value.
        i = -1
        i += 1
        jk.Kishu = dt1(i)
        i += 1
        jk.KishuPrint = dt1(i)
        i += 1
        jk.ProgramVer = Val(dt1(i))
        i += 1
        jk.UpdateVer = Val(dt1(i))
        i += 1
        jk.DateMade = Val(dt1(i))
        i += 1
        jk.ElemHeight = Val(dt1(i))
        i += 1
        jk.ElemDia = Val(dt1(i))
        i += 1
        decode_sw16(jk.OptionHard, dt1(i))
        i += 1
        decode_sw16(jk.OptionSoft, dt1(i))
        i += 1
        jk.AdjVlimitP3 = Val(dt1(i))
        i += 1
        jk.AdjVlimitP2 = Val(dt1(i))
        i += 1
        jk.AdjVlimitP1 = Val(dt1(i))
        i += 1
        jk.AdjVlimitP0 = Val(dt1(i))
        i += 1
        decode_iidd(jk.Convert, dt1(i), 4)
        i += 1
        decode_dn(jk.TimeBySec, dt1(i), 4)
        i += 1
        jk.PrintN1PttnL1 = dt1(i)
        i += 1
        jk.PrintN1PttnL2 = dt1(i)
        i += 1
        jk.PrintN1PttnL3 = dt1(i)
        i += 1
        jk.PrintN2PttnL1 = dt1(i)
        i += 1
        jk.PrintN2PttnL2 = dt1(i)
        i += 1
        jk.PrintN2PttnL3 = dt1(i)
        i += 1
        jk.PrintS1PttnL1 = dt1(i)
        i += 1
        jk.PrintS1PttnL2 = dt1(i)
        i += 1
        jk.PrintS1PttnL3 = dt1(i)
        i += 1
        jk.PrintS2PttnL1 = dt1(i)
        i += 1
        jk.PrintS2PttnL2 = dt1(i)
        i += 1
        jk.PrintS2PttnL3 = dt1(i)
        i += 1
        decode_in(jk.PrintDelayStrk, dt1(i), 4)
        i += 1
        decode_idid(jk.Judge, dt1(i), 5)
        ' ない可能性あり
        i += 1
        ' Each option takes five consecutive slots: Use, txt, the min/max column, the idx/param
        ' column and OpFix.
        jk.opt(0).Use = Val(dt1(i))
        i += 1
        jk.opt(0).txt = dt1(i)
        i += 1
        decode_optminmax(jk.opt(0), dt1(i))
        i += 1
        decode_optidxparam(jk.opt(0), dt1(i))
        i += 1
        jk.opt(0).OpFix = Val(dt1(i))

        i += 1
        jk.opt(1).Use = Val(dt1(i))
        i += 1
        jk.opt(1).txt = dt1(i)
        i += 1
        decode_optminmax(jk.opt(1), dt1(i))
        i += 1
        decode_optidxparam(jk.opt(1), dt1(i))
        i += 1
        jk.opt(1).OpFix = Val(dt1(i))

        i += 1
        jk.opt(2).Use = Val(dt1(i))
        i += 1
        jk.opt(2).txt = dt1(i)
        i += 1
        decode_optminmax(jk.opt(2), dt1(i))
        i += 1
        decode_optidxparam(jk.opt(2), dt1(i))
        i += 1
        jk.opt(2).OpFix = Val(dt1(i))

        i += 1
        ' Each Sk1 block takes three slots: Use, idx and its packed three-element list.
        jk.Sk1(0).Use = Val(dt1(i))
        i += 1
        jk.Sk1(0).idx = Val(dt1(i))
        i += 1
        decode_idd(jk.Sk1(0).Blk, dt1(i), 3)
        i += 1
        jk.Sk1(1).Use = Val(dt1(i))
        i += 1
        jk.Sk1(1).idx = Val(dt1(i))
        i += 1
        decode_idd(jk.Sk1(1).Blk, dt1(i), 3)
        i += 1
        jk.Sk1(2).Use = Val(dt1(i))
        i += 1
        jk.Sk1(2).idx = Val(dt1(i))
        i += 1
        decode_idd(jk.Sk1(2).Blk, dt1(i), 3)

        i += 1
        jk.Sk2.Use = Val(dt1(i))
        i += 1
        jk.Sk2.idx = Val(dt1(i))
        i += 1
        decode_idd(jk.Sk2.Blk, dt1(i), 13)
        i += 1
        ' AcId and Wl.Px are single records, so they use decode_idid_1. Wl.Att and Wl.Sens share
        ' the slot between them.
        decode_idid_1(jk.AcId, dt1(i))
        i += 1
        decode_ii(jk.Wl.Att, jk.Wl.Sens, dt1(i))
        i += 1
        decode_idid_1(jk.Wl.Px, dt1(i))

        i += 1
        jk.Sk3.Use = Val(dt1(i))
        i += 1
        jk.Sk3.idx = Val(dt1(i))
        i += 1
        decode_itidd(jk.Sk3.Blk, dt1(i), 31)
        i += 1
        jk.AcChkCyc = Val(dt1(i))
        i += 1
        jk.AcEcOut = Val(dt1(i))
        i += 1
        jk.AcMsTime = Val(dt1(i))
        i += 1
        jk.AcFreq = Val(dt1(i))
        i += 1
        jk.AcVLimit = Val(dt1(i))
        i += 1
        jk.AcVMcPoint = dt1(i)
    End Sub

    ''' <summary>
    ''' データベースの項目を構造体にデコード
    ''' </summary>
    ''' <param name="jk">条件構造体</param>
    ''' <param name="entity">読み込みに使用する変数</param>
    Public Sub decode_jyouken(ByRef jk As JYOUKEN_TYPE, ByVal entity As VBCommon.Logic.Entity.JyoukenEntity)
        ' Applies the same mapping as the string-array overload, but reads named entity
        ' properties. Every JYOUKEN_TYPE member is assigned, and each decoder's count equals its
        ' array size, so no earlier contents survive. The arrays must already be allocated.
        With entity
            jk.Kishu = .Kishu
            jk.KishuPrint = .KishuPrint
            jk.ProgramVer = .ProgramVer
            jk.UpdateVer = .UpdateVer
            jk.DateMade = .DateMade
            jk.ElemHeight = .ElemHeight
            jk.ElemDia = .ElemDia
            decode_sw16(jk.OptionHard, .OptionHard)
            decode_sw16(jk.OptionSoft, .OptionSoft)
            jk.AdjVlimitP3 = .AdjVlimitP3
            jk.AdjVlimitP2 = .AdjVlimitP2
            jk.AdjVlimitP1 = .AdjVlimitP1
            jk.AdjVlimitP0 = .AdjVlimitP0
            decode_iidd(jk.Convert, .ConvertList, 4)
            decode_dn(jk.TimeBySec, .TimerList, 4)
            jk.PrintN1PttnL1 = .PrintN1PttnL1
            jk.PrintN1PttnL2 = .PrintN1PttnL2
            jk.PrintN1PttnL3 = .PrintN1PttnL3
            jk.PrintN2PttnL1 = .PrintN2PttnL1
            jk.PrintN2PttnL2 = .PrintN2PttnL2
            jk.PrintN2PttnL3 = .PrintN2PttnL3
            jk.PrintS1PttnL1 = .PrintS1PttnL1
            jk.PrintS1PttnL2 = .PrintS1PttnL2
            jk.PrintS1PttnL3 = .PrintS1PttnL3
            jk.PrintS2PttnL1 = .PrintS2PttnL1
            jk.PrintS2PttnL2 = .PrintS2PttnL2
            jk.PrintS2PttnL3 = .PrintS2PttnL3
            decode_in(jk.PrintDelayStrk, .PrintDelayStrk, 4)
            decode_idid(jk.Judge, .JudgeList, 5)
            jk.opt(0).Use = .Opt1Use
            jk.opt(0).txt = .Opt1Txt
            decode_optminmax(jk.opt(0), .Opt1MinMax)
            decode_optidxparam(jk.opt(0), .Opt1IdxParam)
            jk.opt(0).OpFix = .Opt1Fix

            jk.opt(1).Use = .Opt2Use
            jk.opt(1).txt = .Opt2Txt
            decode_optminmax(jk.opt(1), .Opt2MinMax)
            decode_optidxparam(jk.opt(1), .Opt2IdxParam)
            jk.opt(1).OpFix = .Opt2Fix

            jk.opt(2).Use = .Opt3Use
            jk.opt(2).txt = .Opt3Txt
            decode_optminmax(jk.opt(2), .Opt3MinMax)
            decode_optidxparam(jk.opt(2), .Opt3IdxParam)
            jk.opt(2).OpFix = .Opt3Fix

            jk.Sk1(0).Use = .Sk1Blk1Use
            jk.Sk1(0).idx = .Sk1Blk1Idx
            decode_idd(jk.Sk1(0).Blk, .Sk1Blk1List, 3)

            jk.Sk1(1).Use = .Sk1Blk2Use
            jk.Sk1(1).idx = .Sk1Blk2Idx
            decode_idd(jk.Sk1(1).Blk, .Sk1Blk2List, 3)

            jk.Sk1(2).Use = .Sk1Blk3Use
            jk.Sk1(2).idx = .Sk1Blk3Idx
            decode_idd(jk.Sk1(2).Blk, .Sk1Blk3List, 3)

            jk.Sk2.Use = .Sk2Blk1Use
            jk.Sk2.idx = .Sk2Blk1Idx
            decode_idd(jk.Sk2.Blk, .Sk2Blk1List, 13)
            decode_idid_1(jk.AcId, .AcIdMinMax)
            decode_ii(jk.Wl.Att, jk.Wl.Sens, .WlAttSens)
            decode_idid_1(jk.Wl.Px, .WlPxMinMax)

            jk.Sk3.Use = .Sk3Blk1Use
            jk.Sk3.idx = .Sk3Blk1Idx
            decode_itidd(jk.Sk3.Blk, .Sk3Blk1List, 31)
            jk.AcChkCyc = .AcChkCyc
            jk.AcEcOut = .AcEcOut
            jk.AcMsTime = .AcMsTime
            jk.AcFreq = .AcFreq
            jk.AcVLimit = .AcVLimit
            jk.AcVMcPoint = .AcVMcPoint
        End With
    End Sub

#End Region
#Region "データベース「条件」への書き込み"
    ''' <summary>
    ''' Fills only what get_jyouken_ichiran shows: identity and dates, OptionHard, and the Use flags
    ''' of Sk1, Sk2 and Sk3. Every other member of jk is left untouched, and OptionHard.Sw and Sk1
    ''' must already be allocated.
    ''' </summary>
    Public Sub decode_jyouken_com(ByRef jk As JYOUKEN_TYPE, ByRef entity As VBCommon.Logic.Entity.JyoukenEntity)
        jk.Kishu = entity.Kishu
        jk.KishuPrint = entity.KishuPrint
        jk.ProgramVer = entity.ProgramVer
        jk.UpdateVer = entity.UpdateVer
        jk.DateMade = entity.DateMade
        jk.ElemHeight = entity.ElemHeight
        jk.ElemDia = entity.ElemDia
        decode_sw16(jk.OptionHard, entity.OptionHard)

        jk.Sk1(0).Use = entity.Sk1Blk1Use
        jk.Sk1(1).Use = entity.Sk1Blk2Use
        jk.Sk1(2).Use = entity.Sk1Blk3Use
        jk.Sk2.Use = entity.Sk2Blk1Use
        jk.Sk3.Use = entity.Sk3Blk1Use

    End Sub

    ' 機能: メイン画面に一覧を表示
    '   sss=メイン画面
    '   db=データベースアクセス・オブジェクト
    ' 戻値: なし
    Public Sub get_jyouken_ichiran(ByRef ss As VBCommon.Control.Grid.CsDataGridView, ByVal db As VBCommon.Util.Database, ByVal programId As String)
        Dim rc As Object = Nothing
        Dim i As Integer

        ' One structure is reused for every row. decode_jyouken_com rewrites every member read
        ' below, so values from one row do not carry into the next.
        Dim dt1 As JYOUKEN_TYPE = New JYOUKEN_TYPE
        Dim jykdao As VBCommon.Dao.JyoukenDao

        jykdao = VBCommon.Logic.JyoukenLogic.JyoukenDao(db, programId)
        dt1.Initialize()
        ss.ClearText()

        Dim udv As List(Of VBCommon.Logic.Entity.JyoukenEntity)
        ' The rows returned here supply only Kishu and UpdateVer. The full record for each pair is
        ' fetched with SelectFirstData inside the loop.
        udv = jykdao.SelectMaxUpdateVerByKishu(Nothing)

        ' An empty result returns after ClearText and before SuspendLayout, so the grid is left
        ' cleared and layout is never suspended.
        If udv Is Nothing OrElse Not udv.Any() Then
            Exit Sub
        End If
        ss.SuspendLayout()
        ' The row count is only ever raised, so rows beyond udv.Count are not removed.
        If udv.Count > ss.RowCount Then ss.RowCount = udv.Count

        For i = 0 To udv.Count - 1
            ' Columns 0 and 6 are filled for every result row. Columns 1 to 5 are filled only when
            ' Kishu is non-empty and a full record is found.
            ss(0, i).Value = udv(i).Kishu
            ss(6, i).Value = udv(i).UpdateVer
            If Not String.IsNullOrEmpty(udv(i).Kishu) Then
                Dim par As New VBCommon.Logic.Parameter.JyoukenParameter With {.Kishu = udv(i).Kishu, .UpdateVer = udv(i).UpdateVer}
                Dim en As VBCommon.Logic.Entity.JyoukenEntity = jykdao.SelectFirstData(par)
                If en Is Nothing Then Continue For
                decode_jyouken_com(dt1, en)
                rc = dt1.KishuPrint
                ss(1, i).Value = rc
                rc = VB6.Format(dt1.DateMade, "yyyy/mm/dd hh:nn")
                ss(2, i).Value = rc
                rc = ""
                ' Switch 1 decides first: 0 gives 計測無し with no current. Otherwise switch 0 picks
                ' the current (0 → 5kA, 1 → 10kA, anything else → 2.5kA), and switch 1 picks the
                ' count (1 → 1回, other values → 2回). Example: Sw(0)=1 and Sw(1)=2 show 10kA x 2回.
                If dt1.OptionHard.Sw(1) = 0 Then
                    rc = "計測無し"
                Else
                    If dt1.OptionHard.Sw(0) = 0 Then
                        rc = "5kA "
                    ElseIf dt1.OptionHard.Sw(0) = 1 Then
                        rc = "10kA "
                    Else
                        rc = "2.5kA "
                    End If
                    If dt1.OptionHard.Sw(1) = 1 Then
                        rc &= "x 1回"
                    Else
                        rc &= "x 2回"
                    End If
                End If
                ss(3, i).Value = rc
                Select Case dt1.OptionHard.Sw(2)
                    Case 0
                        rc = "計測無し"
                    Case 1
                        rc = "V1mA"
                    Case 2
                        rc = "V2mA"
                    Case 3
                        rc = "V3mA"
                    Case 5
                        rc = "V5mA"
                End Select
                ss(4, i).Value = rc
                rc = ""
                ' The Use flags are Shorts joined with bitwise Or, so any nonzero flag counts; Use
                ' values 0, 2, 0 give 2, which tests True. The labels are joined with a slash in a
                ' fixed order, so Sk1 and Sk3 in use give 通常品/ＥＣ品.
                If dt1.Sk1(0).Use Or dt1.Sk1(1).Use Or dt1.Sk1(2).Use Then
                    rc &= "通常品"
                End If
                If dt1.Sk2.Use Then
                    If rc <> String.Empty Then
                        rc &= "/"
                    End If
                    rc &= "ＳＰ品"
                End If
                If dt1.Sk3.Use Then
                    If rc <> "" Then
                        rc &= "/"
                    End If
                    rc &= "ＥＣ品"
                End If
                ss(5, i).Value = rc
            End If
        Next i
        ' Continue For stays inside the loop, so every path that suspended layout reaches this
        ' call.
        ss.ResumeLayout()
        ss.Refresh()

    End Sub

    ' 機能: 指定 機種 の条件データを読み込む
    ' 引数：
    '   jk=読み込んだデータを収める構造体
    '   ks=機種
    '   db=データベースアクセス・オブジェクト
    Public Sub get_jyouken_kishu(ByRef jk As JYOUKEN_TYPE, ByRef ks As String, ByVal db As VBCommon.Util.Database, ByVal programId As String)
        Dim jykdao As VBCommon.Dao.JyoukenDao
        Dim upvers As List(Of VBCommon.Logic.Entity.JyoukenEntity)
        Dim rec As VBCommon.Logic.Entity.JyoukenEntity
        Dim updms As String

        jykdao = VBCommon.Logic.JyoukenLogic.JyoukenDao(db, programId)
        ' jk is cleared before any lookup. If the model or its record is missing, the caller gets
        ' a cleared structure rather than stale data.
        clear_jyouken(jk)
        ' Kishu is trimmed for both queries, so spaces around ks do not affect the lookup.
        upvers = jykdao.SelectMaxUpdateVerByKishu(New VBCommon.Logic.Parameter.JyoukenParameter() With {.Kishu = Trim(ks)})
        If upvers Is Nothing OrElse Not upvers.Any() Then
            Exit Sub
        End If
        ' Only the first returned row's version is used. updms is a String, so the version is
        ' converted implicitly when stored here and again when placed in the parameter.
        updms = upvers.First().UpdateVer

        rec = jykdao.SelectFirstData(New VBCommon.Logic.Parameter.JyoukenParameter With {.Kishu = Trim(ks), .UpdateVer = updms})
        If rec Is Nothing Then
            Exit Sub
        End If
        decode_jyouken(jk, rec)

    End Sub
    ' 機能: 指定 機種・更新年月日 の条件データを読み込む
    ' 引数：
    '   jk=読み込んだデータを収める構造体
    '   ks=機種
    '   ver=更新年月日
    '   db=データベースアクセス・オブジェクト
    Public Sub get_jyouken_kishu_ver(ByRef jk As JYOUKEN_TYPE, ByRef ks As String, ByRef ver As String, ByRef db As VBCommon.Util.Database, ByVal programId As String)
        Dim jykdao As VBCommon.Dao.JyoukenDao
        Dim rec As Object

        jykdao = VBCommon.Logic.JyoukenLogic.JyoukenDao(db, programId)
        clear_jyouken(jk)
        ' ver arrives as text. It goes through ToDecimal with 0D as the second argument and then
        ' CDbl to form the UpdateVer key. A missing record leaves jk cleared, as in
        ' get_jyouken_kishu.
        rec = jykdao.SelectFirstData(New VBCommon.Logic.Parameter.JyoukenParameter With {.Kishu = Trim(ks), .UpdateVer = CDbl(VBCommon.Util.TypeConverterUtil.ToDecimal(ver, 0D))})
        If rec Is Nothing Then Exit Sub
        decode_jyouken(jk, rec)

    End Sub
    ' 機能: 指定機種の条件データが存在するか調べる
    Public Function find_same_kishu_jyouken(ByRef ks As String, ByVal db As VBCommon.Util.Database, ByVal programId As String) As Boolean
        Dim ret As Boolean = False
        Dim jykdao As VBCommon.Dao.JyoukenDao
        Dim lCount As Integer

        jykdao = VBCommon.Logic.JyoukenLogic.JyoukenDao(db, programId)
        ret = False
        ' Counts rows for the trimmed model name across all versions; any count above zero returns
        ' True.
        lCount = jykdao.Count(New VBCommon.Logic.Parameter.JyoukenParameter With {.Kishu = Trim(ks)})
        If lCount > 0 Then
            ret = True
        End If
        find_same_kishu_jyouken = ret

    End Function
    ' 機能: 機種の条件データを書き込む
    '   条件データの尤も新しい更新年月日を検索し
    '       見つかった場合は、その更新年月日＋１を新しい更新年月日とする。
    '       見つからなかった場合は、1 とする。
    '   削除、挿入
    ' 引数：
    '   jk=書き込むデータが収める構造体
    '   db=データベースアクセス・オブジェクト
    Public Function save_jyouken(ByRef jk As JYOUKEN_TYPE, ByVal db As VBCommon.Util.Database, ByVal programId As String) As Boolean
        Dim ret As Boolean = False
        Dim dtUpdateVerKey As String
        Dim jykdao As VBCommon.Dao.JyoukenDao

        jykdao = VBCommon.Logic.JyoukenLogic.JyoukenDao(db, programId)
        ret = False
        Dim upvers As List(Of VBCommon.Logic.Entity.JyoukenEntity)
        ' 指定機種の尤も大きな更新年月日を探す
        Dim methods As New Dictionary(Of String, String)
        dtUpdateVerKey = "UpdateVer"
        ' methods maps the UpdateVer column to the expression max(UpdateVer), and the first
        ' returned row's UpdateVer is read as the highest stored version for jk.Kishu.
        methods.Add(dtUpdateVerKey, "max(" & dtUpdateVerKey & ")")
        ' jk.Kishu is used untrimmed here, unlike get_jyouken_kishu and find_same_kishu_jyouken.
        Dim param As New VBCommon.Logic.Parameter.JyoukenParameter With {.Kishu = jk.Kishu}
        upvers = jykdao.SelectSyukeiMethodData(methods, param, Nothing)
        If upvers Is Nothing OrElse Not upvers.Any() Then
            ' 条件データがない場合は１を採用
            jk.UpdateVer = 1
            ' jk is ByRef, so the caller sees the UpdateVer that was stored.
            Dim ent As VBCommon.Logic.Entity.JyoukenEntity = jyouken_to_entity(jk)
            jykdao.Insert(ent)
        Else
            ' 条件データが見つかった場合はそのデータを削除し、更新年月日を１加算して挿入する
            param = New VBCommon.Logic.Parameter.JyoukenParameter With {.Kishu = jk.Kishu, .UpdateVer = upvers.First().UpdateVer}
            ' Only the row at the highest version is deleted before the new row is inserted, so
            ' lower versions stay stored. Example: with rows at versions 1 and 2, row 2 is removed
            ' and row 3 is added, leaving versions 1 and 3.
            jykdao.Delete(param)
            ' UpdateVer is set before jyouken_to_entity runs, so the inserted row carries the
            ' incremented version.
            jk.UpdateVer = upvers.First().UpdateVer + 1
            Dim ent As VBCommon.Logic.Entity.JyoukenEntity = jyouken_to_entity(jk)
            jykdao.Insert(ent)
        End If

        ' There is no Try block, so a DAO failure propagates as an exception; a normal return
        ' always yields True.
        ret = True
        save_jyouken = ret
    End Function
#End Region
#Region "読み込んだデータのエンコード"
    ' 機能: SW16_TYPE データ型のエンコード
    ' 引数: sw16=SW16_TYPE
    ' 戻値: エンコード結果
    Public Function encode_sw16(ByRef sw16 As SW16_TYPE) As String
        Dim i As Integer
        Dim d As String = ""

        ' Writes one digit per switch using Mod 10, so 12 is stored as 2. The 16-character result
        ' is exactly what decode_sw16 reads back.
        For i = 1 To 16
            d &= VB6.Format(sw16.Sw(i - 1) Mod 10)
        Next
        encode_sw16 = d
    End Function
    ' 機能: IIDD_TYPE データ型のエンコード
    ' 引数：
    '   Iidd iidd()
    '   cnt = データ数
    ' 戻値：エンコード結果
    Public Function encode_iidd(ByRef iidd() As IIDD_TYPE, ByRef cnt As Short) As String
        Dim d As String = ""
        Dim lix As Integer

        ' Every element ends with a comma, the last one included: one element (1, 0, 2.5, 3) gives
        ' "1,0,2.5,3,". decode_iidd accepts this because it stops after cnt elements.
        For lix = 0 To cnt - 1
            d &= VB6.Format(iidd(lix).Use) & "," & VB6.Format(iidd(lix).OpFix) & "," & VB6.Format(iidd(lix).Param1) & "," & VB6.Format(iidd(lix).Param2) & ","
        Next
        encode_iidd = d
    End Function
    ' 機能: 浮動小数点配列のエンコード
    ' 引数: d()=浮動小数点
    '   cnt = 配列要素数
    ' 戻値: エンコード結果
    Public Function encode_dn(ByRef d() As Double, ByRef cnt As Short) As String
        Dim ret As String = ""
        Dim ix As Integer

        ' Each value is followed by a comma, so values 1, 0.5, 0, 2 give "1,0.5,0,2,".
        For ix = 0 To cnt - 1
            ret &= VB6.Format(d(ix)) & ","
        Next ix
        encode_dn = ret
    End Function
    ' 機能: 整数配列のエンコード
    ' 引数: d()=整数型の配列
    '   cnt = 配列要素数
    ' 戻値: エンコード結果
    Public Function encode_in(ByRef d() As Short, ByRef cnt As Short) As String
        Dim ret As String = ""
        Dim ix As Integer

        ' Uses the same layout as encode_dn, for Shorts; decode_in reads it back with the same
        ' count.
        For ix = 0 To cnt - 1
            ret &= VB6.Format(d(ix)) & ","
        Next ix
        encode_in = ret
    End Function
    ' 機能: IDID_TYPE データ型のエンコード
    ' 引数：
    '   Idid idid()
    '   cnt = データ数
    ' 戻値：エンコード結果
    Public Function encode_idid(ByRef idid() As IDID_TYPE, ByRef cnt As Short) As String
        Dim d As String = ""
        Dim lix As Integer

        ' Writes four tokens per element in the order decode_idid expects, so the Judge column,
        ' with cnt = 5, holds 20 tokens.
        For lix = 0 To cnt - 1
            d &= VB6.Format(idid(lix).Use1) & "," & VB6.Format(idid(lix).Param1) & "," & VB6.Format(idid(lix).Use2) & "," & VB6.Format(idid(lix).Param2) & ","
        Next
        encode_idid = d
    End Function
    ' 機能: IDID_TYPE データ型を１個エンコード
    ' 引数：
    '   Idid idid
    ' 戻値：エンコード結果
    Public Function encode_idid_1(ByRef idid As IDID_TYPE) As String
        ' Writes the same four-token layout as one encode_idid element, trailing comma included.
        encode_idid_1 = VB6.Format(idid.Use1) & "," & VB6.Format(idid.Param1) & "," & VB6.Format(idid.Use2) & "," & VB6.Format(idid.Param2) & ","
    End Function
    ' 機能: 整数を２個エンコード
    ' 引数：
    '   p1, p2
    ' 戻値：エンコード結果
    Public Function encode_ii(ByRef p1 As Short, ByRef p2 As Short) As String
        ' Att=3 and Sens=7 give "3,7,", which decode_ii splits back into the two Shorts.
        encode_ii = VB6.Format(p1) & "," & VB6.Format(p2) & ","
    End Function
    ' 機能: OPTSET_TYPE データ型のエンコード(Min Max部)
    ' 引数：
    '   OPTSET_TYPE データ型　１個
    ' 戻値：エンコード結果
    Public Function encode_optminmax(ByRef optset As OPTSET_TYPE) As String
        ' Unlike the list encoders, this writes no trailing comma. decode_optminmax reads the last
        ' value after its loop, so both forms decode the same.
        encode_optminmax = VB6.Format(optset.UseMin) & "," & VB6.Format(optset.OpMin) & "," & VB6.Format(optset.UseMax) & "," & VB6.Format(optset.OpMax)
    End Function
    ' 機能: OPTSET_TYPE データ型のエンコード(idx パラメータ部)
    ' 引数：
    '   OPTSET_TYPE データ型　１個
    ' 戻値：エンコード結果
    Public Function encode_optidxparam(ByRef optset As OPTSET_TYPE) As String
        ' An Idx of -1 is written as "-1" and Val reads it back as -1, so a cleared option keeps
        ' its -1 indexes across a round trip.
        encode_optidxparam = VB6.Format(optset.Idx1) & "," & VB6.Format(optset.p1) & "," & VB6.Format(optset.Idx2) & "," & VB6.Format(optset.p2)
    End Function
    ' 機能: IDD_TYPE データ型のエンコード
    ' 引数：
    '   Idd idd()
    '   cnt = データ数
    ' 戻値：エンコード結果
    Public Function encode_idd(ByRef idd() As IDD_TYPE, ByRef cnt As Short) As String
        Dim d As String = ""
        Dim lix As Integer

        ' Writes three tokens per element, so a Sk1 block yields 9 tokens and Sk2 yields 39.
        For lix = 0 To cnt - 1
            d &= VB6.Format(idd(lix).Use) & "," & VB6.Format(idd(lix).Param1) & "," & VB6.Format(idd(lix).Param2) & ","
        Next
        encode_idd = d
    End Function
    ' 機能: ITIDD_TYPE データ型のエンコード
    ' 引数：
    '   Itidd itidd()
    '   cnt = データ数
    ' 戻値：エンコード結果
    Public Function encode_itidd(ByRef itidd() As ITIDD_TYPE, ByRef cnt As Short) As String
        Dim d As String = ""
        Dim lix As Integer

        For lix = 0 To cnt - 1
            ' classtxt is trimmed on output, so surrounding spaces are lost on a round trip even
            ' though decode_itidd keeps the stored text as it is.
            d &= VB6.Format(itidd(lix).Use) & "," & Trim(itidd(lix).classtxt) & "," & VB6.Format(itidd(lix).stacker) & "," & VB6.Format(itidd(lix).Param1) & "," & VB6.Format(itidd(lix).Param2) & ","
        Next
        encode_itidd = d
    End Function
    ' 機能: 測定条件構造体をデータベース用のデータに変換
    ' 引数：
    '   jk=条件構造体
    ' 戻値: 変換したエンティティ
    Public Function jyouken_to_entity(ByVal jk As JYOUKEN_TYPE) As VBCommon.Logic.Entity.JyoukenEntity
        ' Mirrors decode_jyouken(entity). Scalar members are copied, and each packed column uses
        ' the encoder that pairs with its decoder, with the same counts of 4, 4, 4, 5, 3, 13 and
        ' 31.
        Dim d As New VBCommon.Logic.Entity.JyoukenEntity()

        With d
            .Kishu = jk.Kishu
            .KishuPrint = jk.KishuPrint
            .ProgramVer = jk.ProgramVer
            .UpdateVer = jk.UpdateVer
            .DateMade = jk.DateMade
            .ElemHeight = jk.ElemHeight
            .ElemDia = jk.ElemDia
            .OptionHard = encode_sw16(jk.OptionHard)
            .OptionSoft = encode_sw16(jk.OptionSoft)
            .AdjVlimitP3 = jk.AdjVlimitP3
            .AdjVlimitP2 = jk.AdjVlimitP2
            .AdjVlimitP1 = jk.AdjVlimitP1
            .AdjVlimitP0 = jk.AdjVlimitP0
            .ConvertList = encode_iidd(jk.Convert, 4)
            .TimerList = encode_dn(jk.TimeBySec, 4)
            .PrintN1PttnL1 = jk.PrintN1PttnL1
            .PrintN1PttnL2 = jk.PrintN1PttnL2
            .PrintN1PttnL3 = jk.PrintN1PttnL3
            .PrintN2PttnL1 = jk.PrintN2PttnL1
            .PrintN2PttnL2 = jk.PrintN2PttnL2
            .PrintN2PttnL3 = jk.PrintN2PttnL3
            .PrintS1PttnL1 = jk.PrintS1PttnL1
            .PrintS1PttnL2 = jk.PrintS1PttnL2
            .PrintS1PttnL3 = jk.PrintS1PttnL3
            .PrintS2PttnL1 = jk.PrintS2PttnL1
            .PrintS2PttnL2 = jk.PrintS2PttnL2
            .PrintS2PttnL3 = jk.PrintS2PttnL3
            .PrintDelayStrk = encode_in(jk.PrintDelayStrk, 4)
            .JudgeList = encode_idid(jk.Judge, 5)
            .Opt1Use = jk.opt(0).Use
            .Opt1Txt = jk.opt(0).txt
            .Opt1MinMax = encode_optminmax(jk.opt(0))
            .Opt1IdxParam = encode_optidxparam(jk.opt(0))
            .Opt1Fix = jk.opt(0).OpFix
            .Opt2Use = jk.opt(1).Use
            .Opt2Txt = jk.opt(1).txt
            .Opt2MinMax = encode_optminmax(jk.opt(1))
            .Opt2IdxParam = encode_optidxparam(jk.opt(1))
            .Opt2Fix = jk.opt(1).OpFix
            .Opt3Use = jk.opt(2).Use
            .Opt3Txt = jk.opt(2).txt
            .Opt3MinMax = encode_optminmax(jk.opt(2))
            .Opt3IdxParam = encode_optidxparam(jk.opt(2))
            .Opt3Fix = jk.opt(2).OpFix
            .Sk1Blk1Use = jk.Sk1(0).Use
            .Sk1Blk1Idx = jk.Sk1(0).idx
            .Sk1Blk1List = encode_idd(jk.Sk1(0).Blk, 3)
            .Sk1Blk2Use = jk.Sk1(1).Use
            .Sk1Blk2Idx = jk.Sk1(1).idx
            .Sk1Blk2List = encode_idd(jk.Sk1(1).Blk, 3)
            .Sk1Blk3Use = jk.Sk1(2).Use
            .Sk1Blk3Idx = jk.Sk1(2).idx
            .Sk1Blk3List = encode_idd(jk.Sk1(2).Blk, 3)
            .Sk2Blk1Use = jk.Sk2.Use
            .Sk2Blk1Idx = jk.Sk2.idx
            .Sk2Blk1List = encode_idd(jk.Sk2.Blk, 13)
            .AcIdMinMax = encode_idid_1(jk.AcId)
            .WlAttSens = encode_ii(jk.Wl.Att, jk.Wl.Sens)
            .WlPxMinMax = encode_idid_1(jk.Wl.Px)
            .Sk3Blk1Use = jk.Sk3.Use
            .Sk3Blk1Idx = jk.Sk3.idx
            .Sk3Blk1List = encode_itidd(jk.Sk3.Blk, 31)
            .AcChkCyc = jk.AcChkCyc
            .AcEcOut = jk.AcEcOut
            .AcMsTime = jk.AcMsTime
            .AcFreq = jk.AcFreq
            .AcVLimit = jk.AcVLimit
            .AcVMcPoint = jk.AcVMcPoint
        End With

        Return d
    End Function

    ' 機能: 測定条件構造体を文字列配列に変換
    Public Sub jyouken_to_rs(ByRef dt() As String, ByRef jk As JYOUKEN_TYPE)
        Dim i As Short

        ' Writes the same 68 slots in the order decode_jyouken(String()) reads them, so dt must
        ' have indices 0 to 67. Numbers become text through VB6.Format, and strings are stored as
        ' they are.
        i = -1
        i += 1
        dt(i) = jk.Kishu
        i += 1
        dt(i) = jk.KishuPrint
        i += 1
        dt(i) = VB6.Format(jk.ProgramVer)
        i += 1
        dt(i) = VB6.Format(jk.UpdateVer)
        i += 1
        dt(i) = VB6.Format(jk.DateMade)
        i += 1
        dt(i) = VB6.Format(jk.ElemHeight)
        i += 1
        dt(i) = VB6.Format(jk.ElemDia)
        i += 1
        dt(i) = encode_sw16(jk.OptionHard)
        i += 1
        dt(i) = encode_sw16(jk.OptionSoft)
        i += 1
        dt(i) = VB6.Format(jk.AdjVlimitP3)
        i += 1
        dt(i) = VB6.Format(jk.AdjVlimitP2)
        i += 1
        dt(i) = VB6.Format(jk.AdjVlimitP1)
        i += 1
        dt(i) = VB6.Format(jk.AdjVlimitP0)
        i += 1
        dt(i) = encode_iidd(jk.Convert, 4)
        i += 1
        dt(i) = encode_dn(jk.TimeBySec, 4)
        i += 1
        dt(i) = jk.PrintN1PttnL1
        i += 1
        dt(i) = jk.PrintN1PttnL2
        i += 1
        dt(i) = jk.PrintN1PttnL3
        i += 1
        dt(i) = jk.PrintN2PttnL1
        i += 1
        dt(i) = jk.PrintN2PttnL2
        i += 1
        dt(i) = jk.PrintN2PttnL3
        i += 1
        dt(i) = jk.PrintS1PttnL1
        i += 1
        dt(i) = jk.PrintS1PttnL2
        i += 1
        dt(i) = jk.PrintS1PttnL3
        i += 1
        dt(i) = jk.PrintS2PttnL1
        i += 1
        dt(i) = jk.PrintS2PttnL2
        i += 1
        dt(i) = jk.PrintS2PttnL3
        i += 1
        dt(i) = encode_in(jk.PrintDelayStrk, 4)
        i += 1
        dt(i) = encode_idid(jk.Judge, 5)
        '  ない可能性あり
        i += 1
        dt(i) = VB6.Format(jk.opt(0).Use)
        i += 1
        dt(i) = jk.opt(0).txt
        i += 1
        dt(i) = encode_optminmax(jk.opt(0))
        i += 1
        dt(i) = encode_optidxparam(jk.opt(0))
        i += 1
        dt(i) = VB6.Format(jk.opt(0).OpFix)

        i += 1
        dt(i) = VB6.Format(jk.opt(1).Use)
        i += 1
        dt(i) = jk.opt(1).txt
        i += 1
        dt(i) = encode_optminmax(jk.opt(1))
        i += 1
        dt(i) = encode_optidxparam(jk.opt(1))
        i += 1
        dt(i) = VB6.Format(jk.opt(1).OpFix)

        i += 1
        dt(i) = VB6.Format(jk.opt(2).Use)
        i += 1
        dt(i) = jk.opt(2).txt
        i += 1
        dt(i) = encode_optminmax(jk.opt(2))
        i += 1
        dt(i) = encode_optidxparam(jk.opt(2))
        i += 1
        dt(i) = VB6.Format(jk.opt(2).OpFix)

        i += 1
        dt(i) = VB6.Format(jk.Sk1(0).Use)
        i += 1
        dt(i) = VB6.Format(jk.Sk1(0).idx)
        i += 1
        dt(i) = encode_idd(jk.Sk1(0).Blk, 3)
        i += 1
        dt(i) = VB6.Format(jk.Sk1(1).Use)
        i += 1
        dt(i) = VB6.Format(jk.Sk1(1).idx)
        i += 1
        dt(i) = encode_idd(jk.Sk1(1).Blk, 3)
        i += 1
        dt(i) = VB6.Format(jk.Sk1(2).Use)
        i += 1
        dt(i) = VB6.Format(jk.Sk1(2).idx)
        i += 1
        dt(i) = encode_idd(jk.Sk1(2).Blk, 3)

        i += 1
        dt(i) = VB6.Format(jk.Sk2.Use)
        i += 1
        dt(i) = VB6.Format(jk.Sk2.idx)
        i += 1
        dt(i) = encode_idd(jk.Sk2.Blk, 13)
        i += 1
        dt(i) = encode_idid_1(jk.AcId)
        i += 1
        dt(i) = encode_ii(jk.Wl.Att, jk.Wl.Sens)
        i += 1
        dt(i) = encode_idid_1(jk.Wl.Px)

        i += 1
        dt(i) = VB6.Format(jk.Sk3.Use)
        i += 1
        dt(i) = VB6.Format(jk.Sk3.idx)
        i += 1
        dt(i) = encode_itidd(jk.Sk3.Blk, 31)
        i += 1
        dt(i) = VB6.Format(jk.AcChkCyc)
        i += 1
        dt(i) = VB6.Format(jk.AcEcOut)
        i += 1
        dt(i) = VB6.Format(jk.AcMsTime)
        i += 1
        dt(i) = VB6.Format(jk.AcFreq)
        i += 1
        dt(i) = VB6.Format(jk.AcVLimit)
        i += 1
        dt(i) = jk.AcVMcPoint
    End Sub
    ''' <summary>
    ''' 測定条件データ(JYOUKEN)を機種・更新年月日順に取得する
    ''' </summary>
    ''' <returns>測定条件データの一覧</returns>
    Public Function getJyokenIchiranData(ByVal db As VBCommon.Util.Database, ByVal programId As String) As List(Of VBCommon.Logic.Entity.JyoukenEntity)

        ' 測定条件ＤＡＯの取得
        Dim jykDao As VBCommon.Dao.JyoukenDao = VBCommon.Logic.JyoukenLogic.JyoukenDao(db, programId)
        ' Rows are sorted by model, then by version in ascending order.
        Dim param As New VBCommon.Logic.Parameter.JyoukenParameter()
        ' The order of the Add calls sets the sort priority, with Kishu first and UpdateVer
        ' second.
        param.SortList = New List(Of VBCommon.Logic.Parameter.BaseParameter.SortParameter)()
        param.SortList.Add(New VBCommon.Logic.Parameter.BaseParameter.SortParameter("Kishu"))
        param.SortList.Add(New VBCommon.Logic.Parameter.BaseParameter.SortParameter("UpdateVer"))

        ' データ検索
        Return jykDao.SelectData(param)

    End Function
#End Region
#End Region
End Module
