''' <summary>
''' Adds an Item row; EditItem changes the one picked in ItemAndInventory with the same fields.
''' ItemAndInventory's list is reloaded after either.
''' </summary>
Public Class AddItem

    Private Sub AddItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        usableselect.IxvoTraselect("SELECT ID, Name FROM Location")
        With CboLocation
            .DataSource = usableselect.filltable()
            .DisplayMember = "Name"
            .ValueMember = "ID"
        End With
        usableselect.IxvoTraselect("SELECT id FROM subcategory")
        With CboCategory
            .DataSource = usableselect.filltable()
            .DisplayMember = "id"
        End With
    End Sub

    Protected Overridable Sub SaveItem()
        Save.IxvoTrainsert("INSERT INTO Item (ID, ItemName, Barcode, LocationID, SubCategoryID, Classification, Price, IssueUnitCost, TaxRateID, AccCode) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                           txtID.Text, txtItemName.Text, txtBarcode.Text, CboLocation.SelectedValue, CboCategory.Text, txtClassification.Text, Val(txtPrice.Text), Val(txtIssueUnitCost.Text), Val(txtTaxRate.Text), Val(txtAccCode.Text))
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveItem()
        usableselect.IxvoTraselect("SELECT ID, ID as [Item Number], ItemName as [Description], SubCategoryID as [Item Category], Classification, Price as [Amount], AccCode FROM Item")
        usableselect.filltable(ItemAndInventory.ItemListGridView)
        ItemAndInventory.ItemListGridView.Columns(6).Visible = False
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
