' Stand-in for the maker's VBCommon library (VBCommon.Util.MathUtil), written from this program's calls.

Namespace VBCommon.Util

    ''' <summary>
    ''' Population statistics. An empty list gives 0. In the List(Of Object) forms, items that are
    ''' Nothing or not numbers (text is read as a number when it is one) are left out.
    ''' </summary>
    Public NotInheritable Class MathUtil

        Private Sub New()
        End Sub

        Private Shared Function Numbers(ByVal values As List(Of Object)) As List(Of Double)
            Return values.Select(Function(v) TypeConverterUtil.ToNullableDouble(v, Nothing)) _
                         .Where(Function(d) d.HasValue).Select(Function(d) d.Value).ToList()
        End Function

        Public Shared Function Sum(ByVal values As List(Of Double)) As Double
            Return values.Sum()
        End Function

        Public Shared Function Sum(ByVal values As List(Of Object)) As Double
            Return Sum(Numbers(values))
        End Function

        Public Shared Function Mean(ByVal values As List(Of Double)) As Double
            If values.Count = 0 Then Return 0
            Return values.Average()
        End Function

        Public Shared Function Mean(ByVal values As List(Of Object)) As Double
            Return Mean(Numbers(values))
        End Function

        ''' <summary>Mean of the squared deviations from the mean (divides by n).</summary>
        Public Shared Function PopulationVariance(ByVal values As List(Of Double)) As Double
            If values.Count = 0 Then Return 0
            Dim m As Double = values.Average()
            Return values.Sum(Function(v) (v - m) * (v - m)) / values.Count
        End Function

        Public Shared Function PopulationVariance(ByVal values As List(Of Object)) As Double
            Return PopulationVariance(Numbers(values))
        End Function

        Public Shared Function PopulationStandardDeviation(ByVal values As List(Of Double)) As Double
            Return Math.Sqrt(PopulationVariance(values))
        End Function

        Public Shared Function PopulationStandardDeviation(ByVal values As List(Of Object)) As Double
            Return PopulationStandardDeviation(Numbers(values))
        End Function
    End Class
End Namespace
