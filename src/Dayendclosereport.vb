''' <summary>
''' On load, fills the Transaction table first, so the viewer's refresh renders the fetched rows.
''' </summary>
Public Class Dayendclosereport

    Private Sub Dayendclosereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransactionTableAdapter.Fill(Me.Transaction2.Transaction)

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
