' Handles five product buttons (Button16, Button17, Button19, Button20, Button21) on the
' point-of-sale form, and each one runs the same steps using its own caption. On the first click,
' when txtItem is empty, the caption is treated as a subcategory: a lookup query is put in the
' shared sql field and Catbtn is called. Later clicks add the captioned item to the order named in
' txtOrder. If lbItem already holds that caption, the transaction row whose ID is in txtTransID
' gets one more unit. Otherwise a new transaction row is inserted, and a receipt number is
' assigned first when needed. Each path reloads ItemGridView from the Transaction table and
' recomputes the subtotal, total and amount due text boxes.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class POS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty txtItem means no subcategory has been picked yet, so the caption is taken as a
    ''' subcategory rather than an item name. Single quotes in every text value are doubled before
    ''' concatenation so the SQL string literals stay intact.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If txtItem.Text = "" Then


            ' The query is only stored in the form-level sql field here, and it is not run; Catbtn
            ' is called after the field is set.
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" + Button17.Text.Replace("'", "''") + " ')"


            txtItem.Text = Button17.Text
            Catbtn()
        Else

            ' lbItem holds the caption of the item added last. Pressing the same button again
            ' raises that row's quantity instead of inserting a duplicate line. The targeted row
            ' is the one whose ID was copied into txtTransID when the item was inserted; Val turns
            ' a blank or non-numeric ID into 0.
            If lbItem.Text = Button17.Text Then
                Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= " & Val(txtTransID.Text) & " )")


                ' Reloads every transaction row carrying the current order's Status. The column
                ' order ID, Qty, Description, Amount, Print, ReceiptNo fixes the indexes used
                ' below: Amount is column 3, and Print and ReceiptNo are columns 4 and 5, which
                ' get hidden.
                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()
                ItemGridView.Columns.Item(4).Visible = False
                ItemGridView.Columns.Item(5).Visible = False
                ItemGridView.Refresh()

                ' Sums the Amount column. The three text boxes are rewritten on every pass, so
                ' they end up right only after the last row. For example, amounts 3 and 5, tax 1
                ' and tendered 10 give a subtotal of 8, a total of 9 and a due of -1. If the grid
                ' has no rows, the loop never runs and the boxes keep their earlier values.
                Dim total As Decimal
                For Each row As DataGridViewRow In ItemGridView.Rows
                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

            Else
                Button48.Text = "Hold"

                ' "None" marks an order with no receipt number yet. The number is taken as the
                ' count of distinct ReceiptNo values, grouped into the hidden ReceiptGridView.
                ' With three distinct numbers already stored and no extra new-entry row, the new
                ' receipt becomes "3". Once it is set, later items reuse it until txtReceiptNo is
                ' reset elsewhere.
                If txtReceiptNo.Text = "None" Then

                    usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")

                    ReceiptGridView.Visible = False
                    usableselect.filltable(ReceiptGridView)
                    txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

                End If

                ' The INSERT copies the item's ID, name, barcode, location, subcategory, tax rate,
                ' price and account code from Item, looked up by name. It adds the typed quantity,
                ' the order Status, the logged-in user and the receipt number. If no Item row has
                ' this name, nothing is inserted; if several do, one row is inserted for each
                ' match.
                sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" &
                "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & txtQty.Text.Replace("'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & txtOrder.Text.Replace("'", "''") & "' as [Status], '" & User.txtUsername.Text.Replace("'", "''") & "' as [UserID], '" & txtReceiptNo.Text.Replace("'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Button17.Text.Replace("'", "''") & "'"
                Save.IxvoTrainsert(sql)


                ' lbItem is set before the reload, so the next click on the same button goes down
                ' the increment branch.
                lbItem.Text = Button17.Text

                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()


                lbItem.Text = Button17.Text
                ' Whatever row the grid makes current after the refill gives the ID used by the
                ' increment branch. This step expects the reload to return at least one row.
                txtTransID.Text = ItemGridView.CurrentRow.Cells.Item(0).Value.ToString
                ItemGridView.Columns.Item(4).Visible = False

                ItemGridView.Columns.Item(5).Visible = False

                ItemGridView.Refresh()

                Dim total As Decimal
                For Each row As DataGridViewRow In ItemGridView.Rows

                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

                da.Dispose()
            End If
        End If
        ' Runs on every path, so the next item added defaults to a quantity of one.
        txtQty.Text = "1"


    End Sub

    ''' <summary>
    ''' Works the same way as Button17_Click, using Button16's caption as the subcategory or item
    ''' name.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If txtItem.Text = "" Then


            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" + Button16.Text.Replace("'", "''") + " ')"


            txtItem.Text = Button16.Text
            Catbtn()
        Else

            ' Same caption means the last item added is pressed again, so only its quantity and
            ' amount change, on the row identified by txtTransID.
            If lbItem.Text = Button16.Text Then
                Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= " & Val(txtTransID.Text) & " )")


                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()
                ItemGridView.Columns.Item(4).Visible = False
                ItemGridView.Columns.Item(5).Visible = False
                ItemGridView.Refresh()

                Dim total As Decimal
                ' Recomputes the totals from the Amount column, column 3; the last pass leaves the
                ' final subtotal, total and due.
                For Each row As DataGridViewRow In ItemGridView.Rows
                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

            Else
                Button48.Text = "Hold"

                ' Numbers a new receipt from the count of distinct ReceiptNo values when the order
                ' still shows "None".
                If txtReceiptNo.Text = "None" Then

                    usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")

                    ReceiptGridView.Visible = False
                    usableselect.filltable(ReceiptGridView)
                    txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

                End If

                ' Inserts one transaction row for each Item whose name equals Button16's caption,
                ' tagged with the order, user and receipt.
                sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" &
                "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & txtQty.Text.Replace("'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & txtOrder.Text.Replace("'", "''") & "' as [Status], '" & User.txtUsername.Text.Replace("'", "''") & "' as [UserID], '" & txtReceiptNo.Text.Replace("'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Button16.Text.Replace("'", "''") & "'"
                Save.IxvoTrainsert(sql)


                lbItem.Text = Button16.Text

                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()


                lbItem.Text = Button16.Text
                ' Takes the current grid row's ID for later increments; the reload must return at
                ' least one row.
                txtTransID.Text = ItemGridView.CurrentRow.Cells.Item(0).Value.ToString
                ItemGridView.Columns.Item(4).Visible = False

                ItemGridView.Columns.Item(5).Visible = False

                ItemGridView.Refresh()

                Dim total As Decimal
                For Each row As DataGridViewRow In ItemGridView.Rows

                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

                da.Dispose()
            End If
        End If
        ' Sets the default quantity back to one whichever branch ran.
        txtQty.Text = "1"

    End Sub

    ''' <summary>
    ''' Same flow as Button17_Click, driven by Button21's caption.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If txtItem.Text = "" Then


            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" + Button21.Text.Replace("'", "''") + " ')"


            txtItem.Text = Button21.Text
            Catbtn()
        Else

            ' Increments the existing line when Button21 was also the last item added.
            If lbItem.Text = Button21.Text Then
                Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= " & Val(txtTransID.Text) & " )")


                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()
                ItemGridView.Columns.Item(4).Visible = False
                ItemGridView.Columns.Item(5).Visible = False
                ItemGridView.Refresh()

                Dim total As Decimal
                ' Rebuilds the subtotal, total and due from the refreshed grid's column 3.
                For Each row As DataGridViewRow In ItemGridView.Rows
                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

            Else
                Button48.Text = "Hold"

                ' A receipt number is assigned only once per order, while txtReceiptNo still reads
                ' "None".
                If txtReceiptNo.Text = "None" Then

                    usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")

                    ReceiptGridView.Visible = False
                    usableselect.filltable(ReceiptGridView)
                    txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

                End If

                ' The new row's Amount is computed inside the query from the quantity and
                ' Item.Price, not from the form.
                sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" &
                "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & txtQty.Text.Replace("'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & txtOrder.Text.Replace("'", "''") & "' as [Status], '" & User.txtUsername.Text.Replace("'", "''") & "' as [UserID], '" & txtReceiptNo.Text.Replace("'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Button21.Text.Replace("'", "''") & "'"
                Save.IxvoTrainsert(sql)


                lbItem.Text = Button21.Text

                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()


                lbItem.Text = Button21.Text
                ' The ID taken here becomes the target of the next Button21 increment.
                txtTransID.Text = ItemGridView.CurrentRow.Cells.Item(0).Value.ToString
                ItemGridView.Columns.Item(4).Visible = False

                ItemGridView.Columns.Item(5).Visible = False

                ItemGridView.Refresh()

                Dim total As Decimal
                For Each row As DataGridViewRow In ItemGridView.Rows

                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

                da.Dispose()
            End If
        End If
        ' Restores the quantity box to its default of one.
        txtQty.Text = "1"

    End Sub

    ''' <summary>
    ''' Same flow as Button17_Click, driven by Button20's caption.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If txtItem.Text = "" Then


            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" + Button20.Text.Replace("'", "''") + " ')"


            txtItem.Text = Button20.Text
            Catbtn()
        Else

            ' A repeat press of Button20 goes down the increment path instead of the insert.
            If lbItem.Text = Button20.Text Then
                Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= " & Val(txtTransID.Text) & " )")


                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()
                ItemGridView.Columns.Item(4).Visible = False
                ItemGridView.Columns.Item(5).Visible = False
                ItemGridView.Refresh()

                Dim total As Decimal
                ' Sums column 3, Amount, into the text boxes; with no rows they are left as they
                ' were.
                For Each row As DataGridViewRow In ItemGridView.Rows
                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

            Else
                Button48.Text = "Hold"

                ' Derives a receipt number from the distinct receipt count when none is set yet.
                If txtReceiptNo.Text = "None" Then

                    usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")

                    ReceiptGridView.Visible = False
                    usableselect.filltable(ReceiptGridView)
                    txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

                End If

                ' Inserts Button20's item into the current order by matching Item.ItemName against
                ' the caption.
                sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" &
                "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & txtQty.Text.Replace("'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & txtOrder.Text.Replace("'", "''") & "' as [Status], '" & User.txtUsername.Text.Replace("'", "''") & "' as [UserID], '" & txtReceiptNo.Text.Replace("'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Button20.Text.Replace("'", "''") & "'"
                Save.IxvoTrainsert(sql)


                lbItem.Text = Button20.Text

                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()


                lbItem.Text = Button20.Text
                ' Records the current row's ID for later quantity increments.
                txtTransID.Text = ItemGridView.CurrentRow.Cells.Item(0).Value.ToString
                ItemGridView.Columns.Item(4).Visible = False

                ItemGridView.Columns.Item(5).Visible = False

                ItemGridView.Refresh()

                Dim total As Decimal
                For Each row As DataGridViewRow In ItemGridView.Rows

                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

                da.Dispose()
            End If
        End If
        ' The next item added defaults to one unit.
        txtQty.Text = "1"
    End Sub

    ''' <summary>
    ''' Same flow as Button17_Click, driven by Button19's caption.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If txtItem.Text = "" Then


            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" + Button19.Text.Replace("'", "''") + " ')"


            txtItem.Text = Button19.Text
            Catbtn()
        Else

            ' The increment branch runs only when lbItem still equals Button19's caption.
            If lbItem.Text = Button19.Text Then
                Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= " & Val(txtTransID.Text) & " )")


                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()
                ItemGridView.Columns.Item(4).Visible = False
                ItemGridView.Columns.Item(5).Visible = False
                ItemGridView.Refresh()

                Dim total As Decimal
                ' Totals are recomputed from the Amount column after each change to the order.
                For Each row As DataGridViewRow In ItemGridView.Rows
                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

            Else
                Button48.Text = "Hold"

                ' Keeps one receipt number per order by assigning it only while the box shows
                ' "None".
                If txtReceiptNo.Text = "None" Then

                    usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")

                    ReceiptGridView.Visible = False
                    usableselect.filltable(ReceiptGridView)
                    txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

                End If

                ' Inserts one row for each Item named like Button19's caption, so a missing name
                ' adds nothing.
                sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" &
                "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & txtQty.Text.Replace("'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & txtOrder.Text.Replace("'", "''") & "' as [Status], '" & User.txtUsername.Text.Replace("'", "''") & "' as [UserID], '" & txtReceiptNo.Text.Replace("'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Button19.Text.Replace("'", "''") & "'"
                Save.IxvoTrainsert(sql)


                lbItem.Text = Button19.Text

                usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" + txtOrder.Text.Replace("'", "''") + "'))")
                usableselect.filltable(ItemGridView)
                Call ItemCell()


                lbItem.Text = Button19.Text
                ' Stores the current row's ID so the next Button19 press updates that row.
                txtTransID.Text = ItemGridView.CurrentRow.Cells.Item(0).Value.ToString
                ItemGridView.Columns.Item(4).Visible = False

                ItemGridView.Columns.Item(5).Visible = False

                ItemGridView.Refresh()

                Dim total As Decimal
                For Each row As DataGridViewRow In ItemGridView.Rows

                    total += row.Cells(3).Value
                    txtSubTotal.Text = total.ToString
                    txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                    txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                Next

                da.Dispose()
            End If
        End If
        ' Returns the quantity box to one for the next entry.
        txtQty.Text = "1"


    End Sub

End Class
