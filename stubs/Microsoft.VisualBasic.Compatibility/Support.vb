' Stand-in for the VB6 compatibility library's Support module (Microsoft.VisualBasic.Compatibility.VB6),
' written for this program's calls: Format with VB6's rules and PixelsToTwipsX/Y.
Imports System.Globalization

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>
        ''' VB6's Format. No format (Nothing or "") gives the general format. A format with 0 or # is
        ''' a number format (sections split by ';', as .NET custom numeric formats read them). Any
        ''' other format is a date format, and a number under it is an OLE Automation date.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Expression Is Nothing OrElse IsDBNull(Expression) Then Return ""
            If String.IsNullOrEmpty(Style) Then Return CStr(Expression)
            If Style.IndexOfAny("0#".ToCharArray()) >= 0 Then
                If Not TypeOf Expression Is IFormattable Then Expression = CDbl(Expression)
                Return DirectCast(Expression, IFormattable).ToString(Style, CultureInfo.CurrentCulture)
            End If
            Dim d As DateTime = If(TypeOf Expression Is DateTime, CDate(Expression), DateTime.FromOADate(CDbl(Expression)))
            Return FormatDate(d, Style)
        End Function

        ' Date tokens: y (yy, yyyy), m (month; minutes right after an hour), d, h (0-23), n (minutes), s.
        Private Function FormatDate(ByVal d As DateTime, ByVal style As String) As String
            Dim dtf As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim sb As New Text.StringBuilder()
            Dim afterHour As Boolean = False
            Dim i As Integer = 0
            Do While i < style.Length
                Dim c As Char = Char.ToLowerInvariant(style(i))
                Dim n As Integer = 1
                If "ymdhns".IndexOf(c) < 0 Then
                    sb.Append(If(c = "/"c, dtf.DateSeparator, If(c = ":"c, dtf.TimeSeparator, CStr(style(i)))))
                    i += 1
                    Continue Do
                End If
                Do While i + n < style.Length AndAlso Char.ToLowerInvariant(style(i + n)) = c
                    n += 1
                Loop
                Select Case c
                    Case "y"c : sb.Append(If(n >= 3, d.ToString("yyyy"), d.ToString("yy")))
                    Case "m"c
                        If afterHour AndAlso n <= 2 Then
                            sb.Append(Two(d.Minute, n))
                        ElseIf n <= 2 Then
                            sb.Append(Two(d.Month, n))
                        Else
                            sb.Append(d.ToString(If(n = 3, "MMM", "MMMM")))
                        End If
                    Case "d"c : sb.Append(If(n <= 2, Two(d.Day, n), d.ToString(If(n = 3, "ddd", "dddd"))))
                    Case "h"c : sb.Append(Two(d.Hour, n))
                    Case "n"c : sb.Append(Two(d.Minute, n))
                    Case "s"c : sb.Append(Two(d.Second, n))
                End Select
                afterHour = (c = "h"c)
                i += n
            Loop
            Return sb.ToString()
        End Function

        Private Function Two(ByVal v As Integer, ByVal n As Integer) As String
            Return If(n = 1, v.ToString(), v.ToString("00"))
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return X * 1440 / g.DpiX
            End Using
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return Y * 1440 / g.DpiY
            End Using
        End Function

    End Module

End Namespace
