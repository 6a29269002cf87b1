' Stand-in for the maker's VBCommon library (VBCommon.Util.InputCheck), written from this program's calls.
Imports System.Globalization
Imports System.IO

Namespace VBCommon.Util

    ''' <summary>
    ''' Input checks. Each returns True when the text is valid; otherwise it puts the message for the
    ''' user in msg. An empty text is valid unless required is True.
    ''' </summary>
    Public NotInheritable Class InputCheck

        Private Sub New()
        End Sub

        ''' <summary>Common part: False with a message when required and empty.</summary>
        Private Shared Function IsBlank(ByVal text As String, ByVal itemName As String, ByVal required As Boolean, ByRef msg As String, ByRef valid As Boolean) As Boolean
            msg = String.Empty
            valid = True
            If Not String.IsNullOrWhiteSpace(text) Then Return False
            If required Then
                msg = itemName & "を入力して下さい。"
                valid = False
            End If
            Return True
        End Function

        ''' <summary>Whole number.</summary>
        Public Shared Function CheckNumeric(ByVal text As String, ByVal itemName As String, ByVal required As Boolean, ByRef msg As String) As Boolean
            Dim valid As Boolean
            If IsBlank(text, itemName, required, msg, valid) Then Return valid
            Dim n As Long
            If Long.TryParse(text.Trim(), NumberStyles.AllowLeadingSign, CultureInfo.CurrentCulture, n) Then Return True
            msg = itemName & "は数値で入力して下さい。"
            Return False
        End Function

        ''' <summary>Decimal number.</summary>
        Public Shared Function CheckDecimal(ByVal text As String, ByVal itemName As String, ByVal required As Boolean, ByRef msg As String) As Boolean
            Dim valid As Boolean
            If IsBlank(text, itemName, required, msg, valid) Then Return valid
            Dim d As Decimal
            If Decimal.TryParse(text.Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, d) Then Return True
            msg = itemName & "は数値で入力して下さい。"
            Return False
        End Function

        ''' <summary>An existing folder.</summary>
        Public Shared Function CheckDirectory(ByVal text As String, ByVal itemName As String, ByVal required As Boolean, ByRef msg As String) As Boolean
            Dim valid As Boolean
            If IsBlank(text, itemName, required, msg, valid) Then Return valid
            If Directory.Exists(text.Trim()) Then Return True
            msg = itemName & "が存在しません。"
            Return False
        End Function
    End Class
End Namespace
