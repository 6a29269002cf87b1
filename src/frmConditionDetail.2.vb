Imports VBCommon.Control

Partial Friend Class frmConditionDetail
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is required for Handles clauses on these arrays.
    ''' </summary>
    Public WithEvents vaSpread5 As VBCommon.Control.DataGridViewArray
    Public WithEvents Text6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
