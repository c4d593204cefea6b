Imports Microsoft.Reporting.WinForms

''' <summary>
''' The day's sales totalled by account code.
''' </summary>
Public Class DailyPostingReport

    Private Sub DailyPostingReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IxvoTraselect("SELECT AccCode, Sum(Qty) AS TQty, Sum(Amount) AS Total FROM [Transaction] WHERE Status=? GROUP BY AccCode ORDER BY AccCode", "Sold")
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource With {.Name = "DailyPostingReport", .Value = filltable()})
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
