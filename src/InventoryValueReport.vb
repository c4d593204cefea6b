''' <summary>
''' Each item's stock and value, as the InventoryValueReport query computes them from ItemLocation
''' and the item's issue unit cost.
''' </summary>
Public Class InventoryValueReport

    Private Sub InventoryValueReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryValueReportTableAdapter.Fill(Me.InventoryDataReport.InventoryValueReport)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
