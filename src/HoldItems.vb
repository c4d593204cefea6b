''' <summary>
''' Lets the user pick a held order by table and recall it into the POS form. On load, the main grid
''' lists one row per held table, receipt, server and time, taken from Transaction rows whose Status
''' matches POS.txtHoldStatus. Clicking a row stores its table number in txtHoldID and shows that
''' table's items in the sub grid. Recalling through Button1 or a double click gives that table's
''' rows the POS order status, reloads the POS item grid and totals, then closes the form. Each
''' select call is followed by filltable for the grid that should show the result.
''' </summary>
Public Class HoldItems
    'loads default table
    Sub HoldItems_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty txtHoldID means no table is selected, which Button1 checks before recalling.
        txtHoldID.Text = ""
        ' TableNo is selected twice so that cell 0 always holds the table number; quotes are
        ' doubled so the status text stays inside the SQL literal.
        IxvoTraselect("SELECT Transaction.TableNo, Transaction.TableNo as [Table Number], Transaction.ReceiptNo as [Chk], Transaction.ServerName as [Server], Transaction.DateAdded as [Time]  FROM([Transaction]) WHERE Status= '" & POS.txtHoldStatus.Text.Replace("'", "''") & "' GROUP BY Transaction.TableNo, Transaction.ReceiptNo, Transaction.ServerName, Transaction.DateAdded")
        filltable(HoldGridView)
    End Sub
    'Loads other table in sub grid
    Private Sub HoldGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HoldGridView.CellClick
        ' Cell 0 is the first TableNo column, so any clicked cell in the row selects that table.
        txtHoldID.Text = HoldGridView.CurrentRow.Cells(0).Value.ToString
        ' Val turns empty or non-numeric text into 0, so the query stays valid.
        IxvoTraselect("SELECT Transaction.Qty, Transaction.Qty, Transaction.Description, Transaction.Status, Transaction.TableNo " & _
  " FROM([Transaction]) " & _
 " WHERE (((Transaction.Status) = '" & POS.txtHoldStatus.Text.Replace("'", "''") & "') AND ((Transaction.TableNo)=" & Val(txtHoldID.Text) & "))")
        filltable(HoldSubGridView)
        ' Hides the Status and TableNo columns and sizes the second Qty and the Description
        ' columns.
        HoldSubGridView.Columns(3).Visible = False
        HoldSubGridView.Columns(4).Visible = False
        HoldSubGridView.Columns(1).Width = 40
        HoldSubGridView.Columns(2).Width = 160
    End Sub
    'to select items in sub grid
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtHoldID.Text = "" Then
            MsgBox("Select Item you want to recall")
        Else
            ' Matches on TableNo alone, so every row of that table gets the order status, whatever
            ' its status was.
            IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Status = '" & POS.txtOrder.Text.Replace("'", "''") & "' WHERE (((Transaction.TableNo)=" & Val(txtHoldID.Text) & "))")
            ' This column order sets the indices used below: 3 is Amount, 5 is ReceiptNo and 6 is
            ' TableNo.
            IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo, TableNo FROM([Transaction])WHERE (((Status)='" & POS.txtOrder.Text.Replace("'", "''") & "'))")
            filltable(POS.ItemGridView)
            POS.ItemCell()
            POS.ItemGridView.Columns(4).Visible = False
            POS.ItemGridView.Columns(5).Visible = False
            POS.ItemGridView.Columns(6).Visible = False
            POS.ItemGridView.Refresh()
            Dim Total As Decimal
            ' Amount is summed row by row and the text boxes are rewritten on each pass, so the
            ' last pass leaves the full total; for example, amounts 2.50 and 4.00 with tax 0.65
            ' and 10 tendered give 6.50, 7.15 and -2.85. With no rows, the boxes keep their old
            ' values.
            For Each drv As DataGridViewRow In POS.ItemGridView.Rows
                Total += drv.Cells(3).Value
                POS.txtSubTotal.Text = Total.ToString
                POS.txtTotal.Text = Val(POS.txtSubTotal.Text) + Val(POS.txtTaxTotal.Text)
                POS.txtTotalDue.Text = Val(POS.txtTotal.Text) - Val(POS.txtTendered.Text)
                ' Table and receipt come from the current row, not from drv.
                POS.txtTableNo.Text = POS.ItemGridView.CurrentRow.Cells(6).Value.ToString
                POS.txtReceiptNo.Text = POS.ItemGridView.CurrentRow.Cells(5).Value.ToString
            Next
        End If
        ' Runs even when no table was selected.
        POS.Button48.Text = "Hold"
        ' After a recall, no rows for that table keep the hold status, so the sub grid is emptied
        ' before closing.
        IxvoTraselect("SELECT Transaction.Qty, Transaction.Qty, Transaction.Description, Transaction.Status, Transaction.TableNo " & _
  " FROM([Transaction]) " & _
 " WHERE (((Transaction.Status) = '" & POS.txtHoldStatus.Text.Replace("'", "''") & "') AND ((Transaction.TableNo)=" & Val(txtHoldID.Text) & "))")
        filltable(HoldSubGridView)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without changing any data.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A double click raises CellClick first, so txtHoldID is already set here; otherwise this does
    ''' what Button1 does.
    ''' </summary>
    Private Sub HoldGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HoldGridView.CellDoubleClick
        IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Status = '" & POS.txtOrder.Text.Replace("'", "''") & "' WHERE (((Transaction.TableNo)=" & Val(txtHoldID.Text) & "))")
        IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo, TableNo FROM([Transaction])WHERE (((Status)='" & POS.txtOrder.Text.Replace("'", "''") & "'))")
        filltable(POS.ItemGridView)
        POS.ItemCell()
        POS.ItemGridView.Columns(4).Visible = False
        POS.ItemGridView.Columns(5).Visible = False
        POS.ItemGridView.Columns(6).Visible = False
        POS.ItemGridView.Refresh()
        Dim Total As Decimal
        For Each drv As DataGridViewRow In POS.ItemGridView.Rows
            Total += drv.Cells(3).Value
            POS.txtSubTotal.Text = Total.ToString
            POS.txtTotal.Text = Val(POS.txtSubTotal.Text) + Val(POS.txtTaxTotal.Text)
            POS.txtTotalDue.Text = Val(POS.txtTotal.Text) - Val(POS.txtTendered.Text)
            POS.txtTableNo.Text = POS.ItemGridView.CurrentRow.Cells(6).Value.ToString
            POS.txtReceiptNo.Text = POS.ItemGridView.CurrentRow.Cells(5).Value.ToString
        Next
        POS.Button48.Text = "Hold"
        IxvoTraselect("SELECT Transaction.Qty, Transaction.Qty, Transaction.Description, Transaction.Status, Transaction.TableNo " & _
  " FROM([Transaction]) " & _
 " WHERE (((Transaction.Status) = '" & POS.txtHoldStatus.Text.Replace("'", "''") & "') AND ((Transaction.TableNo)=" & Val(txtHoldID.Text) & "))")
        filltable(HoldSubGridView)
        Me.Close()
    End Sub
End Class
