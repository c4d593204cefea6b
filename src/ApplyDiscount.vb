''' <summary>
''' Applies a discount in percent to the POS's current line: DiscountAmount is that share of
''' Qty * Price, and the amount is what remains; see ChangeQty.
''' </summary>
Public Class ApplyDiscount
    Inherits ChangeQty

    Public Sub New()
        Text = "Apply Discount"
        Label1.Text = "Discount %"
    End Sub

    Protected Overrides Sub SaveLine(ByVal value As Double)
        Save.IxvoTraupdate("UPDATE [Transaction] SET Discount=?, DiscountAmount=Qty*Price*?/100, Amount=Qty*Price-Qty*Price*?/100 WHERE ID=?", value, value, value, Val(POS.txtTransID.Text))
    End Sub
End Class
