''' <summary>
''' The administrator's panel: bank transfers and withdrawals, and purchase orders.
''' </summary>
Public Class ControlPane

    Private Sub btnBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBank.Click
        TransferDetails.ShowDialog()
    End Sub

    Private Sub btnPurchaseOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchaseOrder.Click
        PurchaseOrder.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
