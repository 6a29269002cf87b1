' Lets the user choose a month and passes the choice through the shared field
' frmAggregateMonthSelect_date, which holds an OLE Automation date number. Loading fills the
' picker from that field, OK overwrites it with the first day of the chosen month, and Cancel sets
' it to zero; both buttons then close the form.
Option Strict Off
Option Explicit On
Imports VBCommon
Partial Friend Class frmAggregateMonthSelect
    Inherits System.Windows.Forms.Form

	Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        ' The day is forced to 1, so choosing the 17th of a month stores that month's 1st, and
        ' only the year and month carry through.
        frmAggregateMonthSelect_date = DateSerial(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, 1).ToOADate()
        Me.Close()
    End Sub
    '**********************************************************************************
    '*  [機能]
    '*      キャンセルボタンを押されたときの処理
    '*  [戻り値]
    '*      
    '*  [機能説明]
    '*
    '*  [備考]
    '**********************************************************************************
	Private Sub cndCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cndCancel.Click
        ' Zero is the value left in the shared field when the dialog is cancelled.
        frmAggregateMonthSelect_date = 0
        Me.Close()
    End Sub
    '**********************************************************************************
    '*  [機能]
    '*      ロード時の処理
    '*  [戻り値]
    '*      
    '*  [機能説明]
    '*
    '*  [備考]
    '**********************************************************************************
    Private Sub frmAggregateMonthSelect_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The picker opens on whatever the shared field holds, so an earlier OK choice reappears
        ' here.
        DateTimePicker1.Value = Date.FromOADate(frmAggregateMonthSelect_date)
    End Sub
End Class
