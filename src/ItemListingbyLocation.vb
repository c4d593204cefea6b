''' <summary>
''' Shows the same item report as the category listing, but ordered by outlet name and then by item
''' name.
''' </summary>
Public Class ItemListingbyLocation

    Private Sub ItemListingbyLocation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Items with no matching Location are still listed, with a null Outlet.
        usableselect.IxvoTraselect("SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Location.Name AS Outlet, Item.Price FROM Item LEFT JOIN Location ON Location.ID = Item.LocationID ORDER BY Location.Name, Item.ItemName")
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "QuataTia.ItemListingbyLocation.rdlc"
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource With {.Name = "Item", .Value = usableselect.filltable()})
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
