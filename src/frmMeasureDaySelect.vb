''' <summary>
''' Date dialog: opens on frmMeasureDaySelect_date and hands the chosen day back in it as
''' "yyyy/MM/dd" text; closed any other way than ＯＫ it leaves "".
''' </summary>
Friend Class frmMeasureDaySelect

    Private Sub frmMeasureDaySelect_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        MonthCalendar1.SetDate(If(IsDate(frmMeasureDaySelect_date), CDate(frmMeasureDaySelect_date), Now))
        frmMeasureDaySelect_date = ""
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOk.Click
        frmMeasureDaySelect_date = Format(MonthCalendar1.SelectionStart, "yyyy/MM/dd")
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
