''' <summary>
''' Receives the line picked in AddPurchaseOrder (LbDetailId) into stock, as an ItemLocation row of
''' its item and ordered quantity, and marks the line received.
''' </summary>
Public Class PurchasetoLocation

    Private Sub PurchasetoLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CboLocation.Items.AddRange(New Object() {"Main Location", "Store Room"})
        CboLocation.SelectedIndex = 0
    End Sub

    Private Sub PurchasetoLocation_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        lbItemName.Text = AddPurchaseOrder.lbItem.Text
    End Sub

    Private Sub btnReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceive.Click
        Dim target As String = If(CboLocation.Text = "Store Room", "OnStoreLoc", "OnHandLoc")
        IxvoTrainsert("INSERT INTO ItemLocation (ItemID, Description, CategoryID, IssueUnitCost, " & target & ") SELECT Item.ID, Item.ItemName, Item.SubCategoryID, PurchaseOrderDetails.UnitCost, PurchaseOrderDetails.OrderQuantity " & _
                      "FROM PurchaseOrderDetails INNER JOIN Item ON Item.ID = PurchaseOrderDetails.ItID WHERE PurchaseOrderDetails.ID=? AND PurchaseOrderDetails.PostedToInventory=?", Val(AddPurchaseOrder.LbDetailId.Text), False)
        IxvoTraupdate("UPDATE PurchaseOrderDetails SET DateReceived=?, PostedToInventory=? WHERE ID=?", Today, True, Val(AddPurchaseOrder.LbDetailId.Text))
        IxvoTraselect("SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.ItemID as [Item Name], PurchaseOrderDetails.OrderQuantity as [Quantity], PurchaseOrderDetails.DateReceived as [Received Date], PurchaseOrderDetails.PostedToInventory As [Add To Inventory] FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.PurchaseOrderID=?", Val(AddPurchaseOrder.LbId.Text))
        filltable(AddPurchaseOrder.InvRecGridView)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
