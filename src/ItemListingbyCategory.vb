''' <summary>
''' Shows a report of every item with its subcategory, outlet and price, ordered by subcategory and
''' then by item name.
''' </summary>
Public Class ItemListingbyCategory

    Private Sub ItemListingbyCategory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The LEFT JOIN keeps items whose LocationID matches no Location row; their Outlet is
        ' null.
        usableselect.IxvoTraselect("SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Location.Name AS Outlet, Item.Price FROM Item LEFT JOIN Location ON Location.ID = Item.LocationID ORDER BY Item.SubCategoryID, Item.ItemName")
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "QuataTia.ItemListingbyCategory.rdlc"
        ' The name "Item" must match the dataset name that the embedded report definition refers
        ' to.
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource With {.Name = "Item", .Value = usableselect.filltable()})
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
