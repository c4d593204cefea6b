''' <summary>
''' Loads the Transaction table into its dataset when the form opens, then redraws ReportViewer1
''' from it.
''' </summary>
Public Class PrintJournalbyEmployee


    Private Sub PrintJournalbyEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransactionTableAdapter.Fill(Me.Transactions.Transaction)

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
