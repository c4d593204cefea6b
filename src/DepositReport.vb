''' <summary>
''' On load, loads Transaction rows into its dataset before the refresh, so the report draws current
''' data.
''' </summary>
Public Class DepositReport

    Private Sub DepositReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransactionTableAdapter.Fill(Me.DatastoreDataSet7.Transaction)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
