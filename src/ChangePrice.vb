''' <summary>
''' Changes the price of the POS's current line; see ChangeQty.
''' </summary>
Public Class ChangePrice
    Inherits ChangeQty

    Public Sub New()
        Text = "Change Price"
        Label1.Text = "Price"
    End Sub

    Protected Overrides Sub SaveLine(ByVal value As Double)
        Save.IxvoTraupdate("UPDATE [Transaction] SET Price=?, Amount=Qty*?-DiscountAmount WHERE ID=?", value, value, Val(POS.txtTransID.Text))
    End Sub
End Class
