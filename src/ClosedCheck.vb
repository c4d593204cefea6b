' Lists receipts whose status matches POS.txtSalesStatus, shows the lines of a clicked receipt,
' and on Button1 copies that receipt's rows into ItemLocation, sets their status to POS.txtOrder's
' value and reloads POS.ItemGridView with totals. txtHoldID carries the clicked receipt number
' from the cell click to Button1, so a row must be clicked first.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class ClosedCheck


    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim sql As String


    Sub ClosedCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReceiptNo is selected twice so that column 0 holds the key read on a click while Chk is
        ' the visible copy; grouping yields one row per receipt, server and time combination.
        IxvoTraselect("SELECT Transaction.ReceiptNo, Transaction.ReceiptNo as [Chk], Transaction.ServerName as [Server], Transaction.DateAdded as [Time]  FROM([Transaction]) WHERE Status= '" & POS.txtSalesStatus.Text & "' GROUP BY Transaction.ReceiptNo, Transaction.ReceiptNo, Transaction.ServerName, Transaction.DateAdded")
        filltable(HoldGridView)
    End Sub


    Private Sub HoldGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HoldGridView.CellClick
        txtHoldID.Text = HoldGridView.CurrentRow.Cells(0).Value.ToString
        ' Column 0 of the clicked row is ReceiptNo, so txtHoldID holds the receipt number.
        IxvoTraselect("SELECT Transaction.ReceiptNo, Transaction.Qty, Transaction.Description, Transaction.Status, Transaction.TableNo  FROM([Transaction])  WHERE (((Transaction.Status) = '" & POS.txtSalesStatus.Text & "') AND ((Transaction.ReceiptNo)=" & Val(txtHoldID.Text) & "))")
        filltable(HoldSubGridView)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim total As Decimal
        Dim Row As DataGridViewRow

        ' The rows are copied before the update below, so ItemLocation keeps each row's previous
        ' status.
        sql = "INSERT INTO ItemLocation ( ItemID, Description, LocationID, OnHandLoc, LastSales, Status, ReceiptNo ) SELECT Transaction.ItemID, Transaction.Description, Transaction.Location, Transaction.Qty, Transaction.DateAdded, Transaction.Status, Transaction.ReceiptNo  FROM([Transaction])WHERE (((Transaction.ReceiptNo)='" & txtHoldID.Text & "'))"
        IxvoTrainsert(sql)

        IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Status = '" & POS.txtOrder.Text & "' WHERE (((Transaction.ReceiptNo)=" & txtHoldID.Text & "))")
        IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo, TableNo FROM([Transaction])WHERE (((Status)='" & POS.txtOrder.Text & "'))")
        filltable(POS.ItemGridView)
        ' Columns 4 to 6 are Print, ReceiptNo and TableNo, and Amount stays at index 3.
        POS.ItemGridView.Columns(4).Visible = False
        POS.ItemGridView.Columns(5).Visible = False
        POS.ItemGridView.Columns(6).Visible = False
        POS.ItemGridView.Refresh()
        For Each Row In POS.ItemGridView.Rows
            ' Amounts 2.50 and 3.00 give a subtotal of 5.50; tax is then added and the tendered
            ' amount subtracted, with every field rewritten on each pass.
            total += Row.Cells(3).Value
            POS.txtSubTotal.Text = total.ToString
            POS.txtTotal.Text = Val(POS.txtSubTotal.Text) + Val(POS.txtTaxTotal.Text)
            POS.txtTotalDue.Text = Val(POS.txtTotal.Text) - Val(POS.txtTendered.Text)
            ' The table number comes from the grid's current row, not the row being summed.
            POS.txtTableNo.Text = POS.ItemGridView.CurrentRow.Cells(6).Value.ToString
        Next

        IxvoTraselect("SELECT Transaction.Qty, Transaction.Qty, Transaction.Description, Transaction.Status, Transaction.TableNo  FROM([Transaction])  WHERE (((Transaction.Status) = '" & POS.txtHoldStatus.Text & "') AND ((Transaction.TableNo)=" & Val(txtHoldID.Text) & "))")
        filltable(HoldSubGridView)

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without changing any rows.
        Me.Close()
    End Sub
End Class
