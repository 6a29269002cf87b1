' Stand-in for the maker's VBCommon library (VBCommon.Util.TypeConverterUtil), written from this program's calls.
Imports System.Globalization

Namespace VBCommon.Util

    ''' <summary>
    ''' Lenient conversions: Nothing, DBNull and text that is not a number of the type give the
    ''' default. Text is read in the current culture.
    ''' </summary>
    Public NotInheritable Class TypeConverterUtil

        Private Sub New()
        End Sub

        Private Shared Function IsEmpty(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

        ''' <summary>The value as a Decimal, or Nothing when it is not a number.</summary>
        Private Shared Function AsDecimal(ByVal value As Object) As Decimal?
            If IsEmpty(value) Then Return Nothing
            If TypeOf value Is String Then
                Dim d As Decimal
                If Decimal.TryParse(DirectCast(value, String), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Dim dbl As Double
                If Double.TryParse(DirectCast(value, String), NumberStyles.Any, CultureInfo.CurrentCulture, dbl) _
                    AndAlso Math.Abs(dbl) < 7.9E+28 Then Return CDec(dbl)
                Return Nothing
            End If
            Try
                Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Public Overloads Shared Function ToString(ByVal value As Object) As String
            Return ToString(value, String.Empty)
        End Function

        Public Overloads Shared Function ToString(ByVal value As Object, ByVal defaultValue As String) As String
            If IsEmpty(value) Then Return defaultValue
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Whole numbers only; "2.5" or a value out of range gives the default.</summary>
        Public Shared Function ToInteger(ByVal value As Object, ByVal defaultValue As Integer) As Integer
            Dim d = AsDecimal(value)
            If d Is Nothing OrElse d.Value <> Decimal.Truncate(d.Value) _
                OrElse d.Value < Integer.MinValue OrElse d.Value > Integer.MaxValue Then Return defaultValue
            Return CInt(d.Value)
        End Function

        Public Shared Function ToShort(ByVal value As Object, ByVal defaultValue As Short) As Short
            Dim i As Integer = ToInteger(value, Integer.MinValue)
            If i < Short.MinValue OrElse i > Short.MaxValue Then Return defaultValue
            Return CShort(i)
        End Function

        Public Shared Function ToDouble(ByVal value As Object) As Double
            Return ToDouble(value, 0)
        End Function

        Public Shared Function ToDouble(ByVal value As Object, ByVal defaultValue As Double) As Double
            Return If(ToNullableDouble(value, Nothing), defaultValue)
        End Function

        Public Shared Function ToNullableDouble(ByVal value As Object, ByVal defaultValue As Double?) As Double?
            If TypeOf value Is Double Then Return DirectCast(value, Double)
            If TypeOf value Is String Then
                Dim d As Double
                If Double.TryParse(DirectCast(value, String), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return defaultValue
            End If
            Dim dec = AsDecimal(value)
            If dec Is Nothing Then Return defaultValue
            Return CDbl(dec.Value)
        End Function

        Public Shared Function ToDecimal(ByVal value As Object, ByVal defaultValue As Decimal) As Decimal
            Return If(AsDecimal(value), defaultValue)
        End Function
    End Class
End Namespace
