' Stand-in for the maker's VBCommon library (VBCommon.Util.StringUtil), written from this program's calls.

Namespace VBCommon.Util

    Public NotInheritable Class StringUtil

        Private Sub New()
        End Sub

        ''' <summary>The text padded with spaces or cut to exactly length characters (Nothing counts as "").</summary>
        Public Shared Function Fit(ByVal text As String, ByVal length As Integer) As String
            text = If(text, String.Empty)
            If text.Length >= length Then Return text.Substring(0, length)
            Return text.PadRight(length)
        End Function
    End Class
End Namespace
