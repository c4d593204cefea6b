Public Class ItemListingbyCategory

    Private Sub ItemListingbyCategory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The viewer shows nothing until refreshed, so refresh once loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
