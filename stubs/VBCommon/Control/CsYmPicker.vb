' Stand-in for the maker's VBCommon control library (VBCommon.Control.CsYmPicker), written from
' this program's calls: a DateTimePicker that shows and steps the year and month.
Namespace VBCommon.Control

    Public Class CsYmPicker
        Inherits DateTimePicker

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "yyyy/MM"
            ShowUpDown = True
        End Sub

    End Class

End Namespace
