''' <summary>
''' Input for the type 2 report (表紙/作成表): the lot and the two workbook paths of
''' frmPerformanceInput, handed to frmAggregateExecuting2.
''' </summary>
Friend Class frmPerformanceInput2
    Inherits frmPerformanceInput

    Protected Overrides ReadOnly Property InputNames() As String()
        Get
            Return {"実績書原本（テンプレート）", "出力先ブック"}
        End Get
    End Property

    Protected Overrides Sub SelectLot()
        frmPerformanceInput2_LotSelect = True
        frmEffectList.ShowDialog()
    End Sub

    Protected Overrides Sub Execute()
        frmAggregateExecuting2.ShowDialog()
    End Sub

    Private Sub frmPerformanceInput2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Name = "frmPerformanceInput2"
        Me.Text = "実績書作成（作成表）"
    End Sub
End Class
