''' <summary>
''' Moves a quantity of an item between the store room and the main location: one ItemLocation row
''' adds it on one side and takes it off the other as an adjustment.
''' </summary>
Public Class MoveTrans

    Private Sub MoveTrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        usableselect.IxvoTraselect("SELECT ID, ItemName FROM Item")
        With CboItemNo
            .DataSource = usableselect.filltable()
            .DisplayMember = "ItemName"
            .ValueMember = "ID"
        End With
        CboFrom.Items.AddRange(New Object() {"Store Room", "Main Location"})
        CboFrom.SelectedIndex = 0
    End Sub

    Private Sub btnMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMove.Click
        Dim target As String = If(CboFrom.Text = "Store Room", "OnHandLoc, OnStoreAdj", "OnStoreLoc, OnHandAdjus")
        Save.IxvoTrainsert("INSERT INTO ItemLocation (ItemID, Description, CategoryID, IssueUnitCost, " & target & ") SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Item.IssueUnitCost, ?, ? FROM Item WHERE Item.ItemName=?", _
                           Val(txtQty.Text), Val(txtQty.Text), CboItemNo.Text)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
