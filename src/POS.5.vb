' Adds scanned items to the open order and keeps its totals current. When the scan box loses
' focus, scanning the same code as the last item raises that Transaction row's quantity by one;
' any other code inserts a new Transaction row copied from the Item table. Both paths reload the
' order's rows into ItemGridView and recompute subtotal, total and amount due from the Amount
' column. The shared con, cmd, da and sql members carry each query, and lbItem with txtTransID
' remember the last added row between scans.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class POS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so a text value can sit inside a quoted SQL literal, e.g. Joe's
    ''' becomes Joe''s.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function

    Private Sub txtScan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScan.LostFocus
        ' lbItem holds the last scanned code, so an equal scan means the same item again and only
        ' its quantity grows.
        If lbItem.Text = txtScan.Text Then
            Dim transId As Long
            ' txtTransID holds the ID of the row added by the previous insert; a non-numeric value
            ' skips the update, but the grid still reloads.
            If Long.TryParse(txtTransID.Text, transId) Then
                IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= " & transId.ToString() & " )")
            End If
            IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & SqlText(txtOrder.Text) & "'))")
            filltable(ItemGridView)
            ItemRowSelect()
            ' Columns 4 and 5 are Print and ReceiptNo in the select list; they stay in the data
            ' but are hidden.
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            ItemRowSelect()
            ItemGridView.Refresh()

            Dim TotalItem As Decimal = 0

            ' The three totals are rewritten on each row, so only the values after the last row
            ' stand; with Amounts 2.50 and 4.00, tax 0.65 and 10 tendered, subtotal is 6.50, total
            ' 7.15 and due -2.85.
            For Each rowItem As DataGridViewRow In ItemGridView.Rows

                TotalItem += rowItem.Cells(3).Value

                txtSubTotal.Text = TotalItem.ToString

                txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)

                txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)

            Next

        Else
            ' A new order has no receipt yet, so its number is the count of rows the grouped
            ' ReceiptNo query puts in the hidden grid; three rows give receipt 3.
            If txtReceiptNo.Text = "None" Then
                IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                ReceiptGridView.Visible = False
                filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString
            End If

            ' Copies the item's catalogue fields into a new Transaction row with the typed
            ' quantity, order status, user and receipt number, and sets Amount to quantity times
            ' price.
            sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" & _
                   "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & SqlText(Me.txtQty.Text) & "' as [Qty], Qty*Item.Price as [Amount], '" & SqlText(Me.txtOrder.Text) & "' as [Status], '" & SqlText(User.txtUsername.Text) & "' as [UserID], '" & SqlText(Me.txtReceiptNo.Text) & "' as [ReceiptNo], Item.AccCode " & _
                   "FROM Item " & _
                   "WHERE Item.ID= '" & SqlText(Me.lbScanItem.Text) & "'ORDER BY ID DESC"

            ' Only the connection and command text are set here; the INSERT runs later, when the
            ' adapter's Fill executes cmd.
            Try
                con.Open()
                With cmd
                    .Connection = con
                    .CommandText = sql
                End With

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            con.Close()
            da.Dispose()

            Dim dt As New DataTable

            ' Fill runs the INSERT through SelectCommand and opens the closed connection itself.
            Try
                With da
                    .SelectCommand = cmd
                    .Fill(dt)

                    IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & SqlText(txtOrder.Text) & "'))")
                    filltable(ItemGridView)

                    ' Storing the scan and the ID from the row that is current after the reload
                    ' sends the next identical scan down the update branch.
                    lbItem.Text = txtScan.Text
                    txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString()
                    ItemGridView.Columns(4).Visible = False
                    ItemGridView.Columns(5).Visible = False


                    ItemGridView.Refresh()

                    Dim TotalItem As Decimal = 0

                    For Each rowItem As DataGridViewRow In ItemGridView.Rows
                        TotalItem += rowItem.Cells(3).Value

                        txtSubTotal.Text = TotalItem.ToString

                        txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)

                        txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)

                    Next

                End With

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information)
            End Try

            con.Close()
            da.Dispose()

        End If
    End Sub

    Private Sub ItemRowSelect()
        If ItemGridView.Rows.Count = 0 Then
            ItemGridView.Rows(-1).Cells(1).Selected = ItemGridView.CurrentRow.Selected
            If ItemGridView.Rows.Count > 0 Then
                ItemGridView.Rows(0).Cells(1).Selected = ItemGridView.CurrentRow.Selected
            Else
                ItemGridView.Rows(ItemGridView.Rows.Count + 1).Cells(1).Selected = ItemGridView.CurrentRow.Selected
            End If


        End If
    End Sub
    ''' <summary>
    ''' While any item rows remain, closing is cancelled whichever way the message is dismissed, so
    ''' the order must be ended first.
    ''' </summary>
    Private Sub POS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Me.ItemGridView.RowCount > 0 Then

            If MsgBox("You cannot exit without end the order on the screen") = vbOK Then
                e.Cancel = True
            Else
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Relies on the item query's column order: Qty, Description, then Amount shown with two
    ''' decimals and right aligned.
    ''' </summary>
    Sub ItemCell()
        'Set width and alignment of the item columns
        ItemGridView.Columns(1).Width = 40
        ItemGridView.Columns(2).Width = 175
        ItemGridView.Columns(3).DefaultCellStyle.Format = "n2"
        ItemGridView.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Each location button copies its caption into txtLoc and clears the current item, so the next
    ''' scan starts fresh.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        txtLoc.Text = Button41.Text
        lbItem.Text = ""
        txtItem.Text = ""
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        txtLoc.Text = Button40.Text
        lbItem.Text = ""
        txtItem.Text = ""
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        txtLoc.Text = Button39.Text
        lbItem.Text = ""
        txtItem.Text = ""
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        txtLoc.Text = Button38.Text
        lbItem.Text = ""
        txtItem.Text = ""
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        txtLoc.Text = Button37.Text
        lbItem.Text = ""
        txtItem.Text = ""
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        txtLoc.Text = Button36.Text
        lbItem.Text = ""
        txtItem.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the location display as a modal dialog, which blocks this form until the dialog
    ''' closes.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button30.Click
        DisplayLocation.ShowDialog()

    End Sub
End Class
