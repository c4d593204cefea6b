Public Class ItemListingbyLocation

    Private Sub ItemListingbyLocation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The viewer draws nothing until this refresh runs after loading.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
