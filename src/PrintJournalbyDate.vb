''' <summary>
''' Fills the journal-by-date dataset on load, then refreshes ReportViewer1 so the report shows
''' those rows.
''' </summary>
Public Class PrintJournalbyDate


    Private Sub PrintJournalbyDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PrintJournalbydateTableAdapter.Fill(Me.JournalbyDate.PrintJournalbydate)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
