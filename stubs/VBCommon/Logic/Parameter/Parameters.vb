' Stand-in for the maker's VBCommon library (VBCommon.Logic.Parameter), written from this program's calls.

Namespace VBCommon.Logic.Parameter

    ''' <summary>
    ''' Search condition for a DAO. Every public property left Nothing does not filter; a set one
    ''' filters with "column = value", except that a name ending in More/Less filters with
    ''' "column &gt; value"/"column &lt; value" (KyuuNoMore: KyuuNo &gt; value). SortList orders the rows.
    ''' </summary>
    Public MustInherit Class BaseParameter

        ''' <summary>An ascending sort key.</summary>
        Public Class SortParameter
            Public ReadOnly Property FieldName As String

            Public Sub New(ByVal fieldName As String)
                Me.FieldName = fieldName
            End Sub
        End Class

        Public Property SortList As List(Of SortParameter)
    End Class

    ''' <summary>Condition on table Effect.</summary>
    Public Class EffectParameter
        Inherits BaseParameter

        ''' <summary>Every caller passes True; the flag changes nothing here.</summary>
        Public Sub New(ByVal flag As Boolean)
        End Sub

        Public Property Kishu As String
        Public Property LotMaker As String
        Public Property LotTest As Integer?
        Public Property Sk2Use As Short?
        Public Property SosiSNo As Integer?
        ''' <summary>KyuuNo greater than this.</summary>
        Public Property KyuuNoMore As Short?
        ''' <summary>KyuuNo less than this.</summary>
        Public Property KyuuNoLess As Short?
    End Class

    ''' <summary>Condition on table JYOUKEN; an empty parameter matches every row.</summary>
    Public Class JyoukenParameter
        Inherits BaseParameter

        Public Property Kishu As String
        Public Property UpdateVer As Double?
    End Class
End Namespace
