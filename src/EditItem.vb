''' <summary>
''' Changes the item whose ID ItemAndInventory holds in txtItemId; its fields are read each time the
''' dialog opens.
''' </summary>
Public Class EditItem
    Inherits AddItem

    Public Sub New()
        Text = "Change Item"
    End Sub

    Private Sub EditItem_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        usableselect.IxvoTraselect("SELECT ID, ItemName, Barcode, LocationID, SubCategoryID, Classification, Price, IssueUnitCost, TaxRateID, AccCode FROM Item WHERE ID=?", ItemAndInventory.txtItemId.Text)
        Dim dt As DataTable = usableselect.filltable()
        If dt.Rows.Count = 0 Then Return
        txtID.Text = dt.Rows(0)(0).ToString
        txtItemName.Text = dt.Rows(0)(1).ToString
        txtBarcode.Text = dt.Rows(0)(2).ToString
        CboLocation.SelectedValue = dt.Rows(0)(3)
        CboCategory.Text = dt.Rows(0)(4).ToString
        txtClassification.Text = dt.Rows(0)(5).ToString
        txtPrice.Text = dt.Rows(0)(6).ToString
        txtIssueUnitCost.Text = dt.Rows(0)(7).ToString
        txtTaxRate.Text = dt.Rows(0)(8).ToString
        txtAccCode.Text = dt.Rows(0)(9).ToString
    End Sub

    Protected Overrides Sub SaveItem()
        Save.IxvoTraupdate("UPDATE Item SET ID=?, ItemName=?, Barcode=?, LocationID=?, SubCategoryID=?, Classification=?, Price=?, IssueUnitCost=?, TaxRateID=?, AccCode=? WHERE ID=?", _
                           txtID.Text, txtItemName.Text, txtBarcode.Text, CboLocation.SelectedValue, CboCategory.Text, txtClassification.Text, Val(txtPrice.Text), Val(txtIssueUnitCost.Text), Val(txtTaxRate.Text), Val(txtAccCode.Text), ItemAndInventory.txtItemId.Text)
    End Sub
End Class
