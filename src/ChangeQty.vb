''' <summary>
''' Changes the quantity of the POS's current line (txtTransID); ChangePrice and ApplyDiscount
''' change its price and discount the same way. The line's amount follows, and the order on the POS
''' screen is reloaded.
''' </summary>
Public Class ChangeQty

    Protected Overridable Sub SaveLine(ByVal value As Double)
        Save.IxvoTraupdate("UPDATE [Transaction] SET Qty=?, Amount=?*Price-DiscountAmount WHERE ID=?", value, value, Val(POS.txtTransID.Text))
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        SaveLine(Val(txtValue.Text))
        POS.LoadOrder()
        txtValue.Text = ""
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        txtValue.Text = ""
        Me.Close()
    End Sub
End Class
