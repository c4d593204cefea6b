''' <summary>
''' Fills the check listing details table when the form loads, then renders the report.
''' </summary>
Public Class CheckListDetail

    Private Sub CheckListDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.CheckListingDetailsReportTableAdapter.Fill(Me.CheckListingDetail.CheckListingDetailsReport)

        ' Runs after Fill so the report shows the rows just loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
