''' <summary>
''' Every item with its stock on hand, summed over ItemLocation as ItemAndInventory does for one
''' item: main location OnHandLoc - QtySold - OnHandAdjus, store room OnStoreLoc - OnStoreAdj.
''' </summary>
Public Class PhysicalInventory

    Private Sub PhysicalInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        usableselect.IxvoTraselect("SELECT Item.ID as [Item Number], Item.ItemName as [Description], Sum([OnHandLoc]-[QtySold]-[OnHandAdjus]) AS [On Hand Main Location], Sum([OnStoreLoc]-[OnStoreAdj]) AS [On Hand Store Room] " & _
                                   "FROM Item LEFT JOIN ItemLocation ON ItemLocation.ItemID = Item.ID GROUP BY Item.ID, Item.ItemName ORDER BY Item.ItemName")
        usableselect.filltable(InvGridView)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
