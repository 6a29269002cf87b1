' Stand-in for the maker's VBCommon library (VBCommon.Logic.Entity.EffectEntity), written from this program's calls.

Namespace VBCommon.Logic.Entity

    ''' <summary>
    ''' One row of table Effect (試験実績): one property per column, named as the column. Dates are OLE
    ''' Automation dates (0 = not recorded). The order matters: the record view reads columns 0, 2, 3
    ''' and 4 as Kishu, LotMaker, LotTest and SosiSNo.
    ''' </summary>
    Public Class EffectEntity
        ''' <summary>試験名称</summary>
        Public Property Kishu As String
        ''' <summary>機種名</summary>
        Public Property KishuPrint As String
        ''' <summary>製造ロット</summary>
        Public Property LotMaker As String
        ''' <summary>試験ロット</summary>
        Public Property LotTest As Integer
        ''' <summary>素子連番</summary>
        Public Property SosiSNo As Integer
        ''' <summary>識別区分 0 識別無し, 1 通常品, 2 ＳＰ品, 3 ＥＣ品</summary>
        Public Property Sk2Use As Short
        ''' <summary>装置受入日時</summary>
        Public Property DateStart As Double
        ''' <summary>制限電圧測定日時</summary>
        Public Property VsDate As Double
        ''' <summary>動作開始電圧測定日時</summary>
        Public Property VdDate As Double
        ''' <summary>装置排出日時</summary>
        Public Property DateExit As Double
        ''' <summary>制限電圧 電流値</summary>
        Public Property VsA As Double
        ''' <summary>制限電圧値</summary>
        Public Property Vs As Double
        ''' <summary>動作電圧 peak値</summary>
        Public Property VdP As Double
        ''' <summary>動作電圧 rms値</summary>
        Public Property VdR As Double
        ''' <summary>制限電圧比</summary>
        Public Property VsVd As Double
        ''' <summary>任意数式１</summary>
        Public Property CalcOpt1 As Double
        ''' <summary>任意数式２</summary>
        Public Property CalcOpt2 As Double
        ''' <summary>任意数式３</summary>
        Public Property CalcOpt3 As Double
        ''' <summary>判定級数</summary>
        Public Property KyuuNo As Short
        ''' <summary>搬送先</summary>
        Public Property DelivNo As Short
        ''' <summary>判定内容</summary>
        Public Property JudgText As String
        ''' <summary>制限電圧 測定フラグ</summary>
        Public Property VsFlag As Short
        ''' <summary>動作電圧 測定フラグ</summary>
        Public Property VdFlag As Short
        ''' <summary>制限電圧 条件Ver.</summary>
        Public Property VsUpdateVer As Double
        ''' <summary>動作電圧 条件Ver.</summary>
        Public Property VdUpdateVer As Double
        ''' <summary>制限電圧 V5kA 値</summary>
        Public Property VsV5kA As Double
        ''' <summary>制限電圧 V10kA 値</summary>
        Public Property VsV10kA As Double
        ''' <summary>動作電圧 V1mA peak</summary>
        Public Property VdV1mAP As Double
        ''' <summary>動作電圧 V2mA peak</summary>
        Public Property VdV2mAP As Double
        ''' <summary>動作電圧 V3mA peak</summary>
        Public Property VdV3mAP As Double
        ''' <summary>動作電圧 V5mA peak</summary>
        Public Property VdV5mAP As Double
        ''' <summary>動作電圧 V1mA rms</summary>
        Public Property VdV1mAR As Double
        ''' <summary>動作電圧 V2mA rms</summary>
        Public Property VdV2mAR As Double
        ''' <summary>動作電圧 V3mA rms</summary>
        Public Property VdV3mAR As Double
        ''' <summary>動作電圧 V5mA rms</summary>
        Public Property VdV5mAR As Double
        ''' <summary>動作電流 Id</summary>
        Public Property AcId As Double
        ''' <summary>ワットロス電力 Px</summary>
        Public Property WlPx As Double
        ''' <summary>ＥＣ識別フラグ</summary>
        Public Property Sk3Use As Short
        ''' <summary>ＥＣ識別 記号</summary>
        Public Property Sk3Text As String
        ''' <summary>入側印字 L1</summary>
        Public Property Print1PttnL1 As String
        ''' <summary>入側印字 L2</summary>
        Public Property Print1PttnL2 As String
        ''' <summary>入側印字 L3</summary>
        Public Property Print1PttnL3 As String
        ''' <summary>出側印字 L1</summary>
        Public Property Print2PttnL1 As String
        ''' <summary>出側印字 L2</summary>
        Public Property Print2PttnL2 As String
        ''' <summary>出側印字 L3</summary>
        Public Property Print2PttnL3 As String
    End Class
End Namespace
