''' <summary>
''' Picks the dates that SalesSummarybyAcc reads from Date1 and Date2; SalesSummarybyAcc closes this
''' form when it closes.
''' </summary>
Public Class DateRangeReport

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        SalesSummarybyAcc.ShowDialog()
        SalesSummarybyAcc.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
