' Shows account 113 sales for a chosen date range: on load it runs a grouped query over
' TransHistory that totals Qty and Amount, binds both dates from the DateRangeReport form, fills
' the TransHistory1 dataset's TransHistory table and refreshes ReportViewer1. Closing this form
' also closes DateRangeReport.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class SalesSummarybyAcc

    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim sql As String


    Private Sub SalesSummarybyAcc_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        DateRangeReport.Close()
    End Sub

    Private Sub SalesSummarybyAcc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DateAdded, Price and UserID are in the grouping, so each total covers one item per day,
        ' price and user, not one item over the whole range.
        sql = "SELECT ItemID, CategoryID, Description, Location, Sum(Qty) As TQty, Price, Sum(Amount) As Amt, UserID, AccCode, DateAdded " & _
        "FROM TransHistory GROUP BY TransHistory.ItemID, TransHistory.CategoryID, TransHistory.Description, TransHistory.Location, " & _
        "TransHistory.Price, TransHistory.UserID, TransHistory.AccCode, " & _
        "TransHistory.DateAdded HAVING (AccCode = 113) AND DateAdded Between ? and ? ORDER BY DateAdded"


        'Sql command
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
                .Parameters.Clear()
                ' OleDb binds ? placeholders by position, so Date1 must be added before Date2;
                ' DateValue keeps only the date part of each picker value.
                .Parameters.AddWithValue("@Date1", DateValue(DateRangeReport.Date1.Value))
                .Parameters.AddWithValue("@Date2", DateValue(DateRangeReport.Date2.Value))
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' This runs even if Open failed, and Fill opens the closed connection again by itself.
        con.Close()


        ' dispose
        da.Dispose()


        ' table
        Dim ds As New DataTable

        ' sql adapter
        Try
            da.SelectCommand = cmd
            da.Fill(Me.TransHistory1.TransHistory)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
