' Stand-in for the maker's VBCommon library (VBCommon.Logic.Entity.JyoukenEntity), written from this program's calls.

Namespace VBCommon.Logic.Entity

    ''' <summary>
    ''' One row of table JYOUKEN (試験条件), key (Kishu, UpdateVer): one property per column, in the
    ''' order of JyoukenAccess.Jyouken_Fields. Packed values are comma-separated text.
    ''' </summary>
    Public Class JyoukenEntity
        ''' <summary>
        ''' Holds one JYOUKEN row as plain auto-properties with no checks of its own; BaseDao fills
        ''' them by matching result column names case-insensitively, leaves any property with no
        ''' matching column at its default, and writes every property as a column on insert.
        ''' </summary>
        Public Property Kishu As String
        Public Property KishuPrint As String
        Public Property ProgramVer As Integer
        Public Property UpdateVer As Double
        Public Property DateMade As Double
        Public Property ElemHeight As Integer
        Public Property ElemDia As Integer
        Public Property OptionHard As String
        Public Property OptionSoft As String
        Public Property AdjVlimitP3 As Double
        Public Property AdjVlimitP2 As Double
        Public Property AdjVlimitP1 As Double
        Public Property AdjVlimitP0 As Double
        Public Property ConvertList As String
        Public Property TimerList As String
        Public Property PrintN1PttnL1 As String
        Public Property PrintN1PttnL2 As String
        Public Property PrintN1PttnL3 As String
        Public Property PrintN2PttnL1 As String
        Public Property PrintN2PttnL2 As String
        Public Property PrintN2PttnL3 As String
        Public Property PrintS1PttnL1 As String
        Public Property PrintS1PttnL2 As String
        Public Property PrintS1PttnL3 As String
        Public Property PrintS2PttnL1 As String
        Public Property PrintS2PttnL2 As String
        Public Property PrintS2PttnL3 As String
        Public Property PrintDelayStrk As String
        Public Property JudgeList As String
        Public Property Opt1Use As Integer
        Public Property Opt1Txt As String
        Public Property Opt1MinMax As String
        Public Property Opt1IdxParam As String
        Public Property Opt1Fix As Integer
        Public Property Opt2Use As Integer
        Public Property Opt2Txt As String
        Public Property Opt2MinMax As String
        Public Property Opt2IdxParam As String
        Public Property Opt2Fix As Integer
        Public Property Opt3Use As Integer
        Public Property Opt3Txt As String
        Public Property Opt3MinMax As String
        Public Property Opt3IdxParam As String
        Public Property Opt3Fix As Integer
        Public Property Sk1Blk1Use As Integer
        Public Property Sk1Blk1Idx As Integer
        Public Property Sk1Blk1List As String
        Public Property Sk1Blk2Use As Integer
        Public Property Sk1Blk2Idx As Integer
        Public Property Sk1Blk2List As String
        Public Property Sk1Blk3Use As Integer
        Public Property Sk1Blk3Idx As Integer
        Public Property Sk1Blk3List As String
        Public Property Sk2Blk1Use As Integer
        Public Property Sk2Blk1Idx As Integer
        Public Property Sk2Blk1List As String
        Public Property AcIdMinMax As String
        Public Property WlAttSens As String
        Public Property WlPxMinMax As String
        Public Property Sk3Blk1Use As Integer
        Public Property Sk3Blk1Idx As Integer
        Public Property Sk3Blk1List As String
        Public Property AcChkCyc As Integer
        Public Property AcEcOut As Integer
        Public Property AcMsTime As Integer
        Public Property AcFreq As Integer
        Public Property AcVLimit As Integer
        Public Property AcVMcPoint As String
    End Class
End Namespace
