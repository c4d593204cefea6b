Imports Microsoft.Reporting.WinForms

''' <summary>
''' The day's checks: one row a receipt number, with its lines, quantity and total.
''' </summary>
Public Class CheckListingSummary

    Private Sub CheckListingSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IxvoTraselect("SELECT ReceiptNo, UserID, Status, Count(ID) AS Lines, Sum(Qty) AS TQty, Sum(Amount) AS Total FROM [Transaction] GROUP BY ReceiptNo, UserID, Status ORDER BY ReceiptNo")
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource With {.Name = "CheckListingSummary", .Value = filltable()})
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
