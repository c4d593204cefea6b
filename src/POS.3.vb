' Five click handlers on the POS form share one body and differ only in which button's caption
' they read, so a button's caption serves first as a subcategory and later as an item name. Each
' click takes one of three paths chosen by form state. With txtItem empty, it stores the caption
' and runs Catbtn. When lbItem already holds the caption, it adds one to the quantity of the
' Transaction row whose ID sits in txtTransID. Otherwise it inserts a new Transaction row copied
' from Item. Both sale paths then reload ItemGridView for the current order and recompute
' subtotal, total and amount due from its Amount column, and every path ends by putting txtQty
' back to 1.
Imports System.Data.OleDb

Partial Public Class POS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' txtItem decides whether the caption is still treated as a subcategory, and lbItem remembers
    ''' the last item added, so a repeat click on the same button raises the quantity instead of
    ''' adding a second line. txtTransID, lbItem and txtReceiptNo carry state from one click to the
    ''' next, so which branch runs depends on what earlier clicks left in them.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        'SubCategory Button selection
        If txtItem.Text = "" Then
            ' The caption is quote-doubled and compared to SubCategoryID. sql is not a local, so
            ' this text stays on the form after the handler returns, and it is assigned before
            ' Catbtn runs.
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" & Replace(Button10.Text, "'", "''") & " ')"
            ' Filling txtItem is what moves later clicks out of this branch: once it is non-empty,
            ' the same button goes to the increment or insert paths.
            txtItem.Text = Button10.Text
            Catbtn()

        ElseIf lbItem.Text = Button10.Text Then
            ' Targets only the row whose ID is in txtTransID, which the insert branch set from the
            ' grid's current row. Val turns an empty or non-numeric box into 0, and the invariant
            ' culture keeps a dot as the decimal separator inside the SQL. Amount is rebuilt from
            ' the same Qty + '1' expression times Price in this one statement, so both columns
            ' change together.
            Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price " _
                     & "WHERE ((Transaction.ID)= " & Val(txtTransID.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " )")

            ' Reloads only the lines whose Status equals txtOrder. Later code reads cells by
            ' position in this select list: 0 is ID, 3 is Amount, and 4 and 5 are hidden.
            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)

            ItemCell()
            ' Print and ReceiptNo stay in the grid but are hidden. These indexes shift if the
            ' select list is reordered.
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal


            Dim e1 As DataGridViewRow
            ' Amount (cell 3) is added into tot, and the three boxes are rewritten on every pass,
            ' so the pass over the last row leaves the final figures. For example, Amounts 3.50
            ' and 2.00 with tax 0.45 and 10 tendered give a subtotal of 5.50, a total of 5.95 and
            ' a due of -4.05. If the grid has no rows, the boxes keep their old values.
            For Each e1 In ItemGridView.Rows
                tot = tot + e1.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
        Else
            ''Function Hold and Link Item
            Button48.Text = "Hold"
            ' A receipt number is derived only while the box still reads "None"; later inserts
            ' reuse whatever number it then holds. The number is the row count of ReceiptGridView
            ' after it is filled from the grouped ReceiptNo values, so a grid that ends up with 4
            ' rows gives "4".
            If txtReceiptNo.Text = "None" Then
                usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                ' Kept hidden; in this handler the grid serves only to produce a count.
                ReceiptGridView.Visible = False
                usableselect.filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

            End If

            ' Copies fields from the Item row whose ItemName equals the caption into a new
            ' Transaction line. The typed quantity, the order text as Status, the user name from
            ' the User form and the receipt number are added as quoted literals, with their
            ' apostrophes doubled. If no Item has that name, nothing is inserted, and each Item
            ' sharing the name yields its own line.
            sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" _
                & "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & Replace(txtQty.Text, "'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & Replace(txtOrder.Text, "'", "''") _
                  & "' as [Status], '" & Replace(User.txtUsername.Text, "'", "''") & "' as [UserID], '" & Replace(txtReceiptNo.Text, "'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Replace(Button10.Text, "'", "''") & "'"

            Save.IxvoTrainsert(sql)
            ' lbItem now names this item, so the next click on the same button takes the increment
            ' branch.
            lbItem.Text = Button10.Text

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)
            ItemCell()
            lbItem.Text = Button10.Text
            ' The current row after the reload supplies the ID that a following repeat click will
            ' increment. This line needs CurrentRow to be set once the grid is refilled.
            txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal

            Dim a As DataGridViewRow
            For Each a In ItemGridView.Rows
                tot = tot + a.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                ' Unlike the Button15, Button14 and Button13 handlers, this loop also rewrites
                ' txtReceiptNo on each row from ReceiptGridView's count as it stands. That grid
                ' was last refilled only when a "None" receipt was replaced.
                Me.txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString
            Next
            da.Dispose()
        End If
        ' Every path, the subcategory one included, resets the quantity for the next click.
        Me.txtQty.Text = "1"
    End Sub

    ''' <summary>
    ''' Same three-way flow as Button10_Click, reading Button15's caption; the state each branch
    ''' reads and writes is the same.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        'SubCategory Button selection
        If txtItem.Text = "" Then
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" & Replace(Button15.Text, "'", "''") & " ')"
            txtItem.Text = Button15.Text
            Catbtn()

        ElseIf lbItem.Text = Button15.Text Then
            ' Raises the quantity of the line whose ID was stored by the last insert; an empty
            ' txtTransID becomes ID 0.
            Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price " _
                     & "WHERE ((Transaction.ID)= " & Val(txtTransID.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " )")

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)

            ItemCell()
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal


            Dim e1 As DataGridViewRow
            For Each e1 In ItemGridView.Rows
                tot = tot + e1.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
        Else
            ''Function Hold and Link Item
            Button48.Text = "Hold"
            ' The receipt number from the grouped ReceiptNo count is fixed here and then reused by
            ' every later insert on this order.
            If txtReceiptNo.Text = "None" Then
                usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                ReceiptGridView.Visible = False
                usableselect.filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

            End If

            ' The caption must match an ItemName exactly for a line to be created; the Status
            ' literal is what lets the reload below find the line.
            sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" _
                & "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & Replace(txtQty.Text, "'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & Replace(txtOrder.Text, "'", "''") _
                  & "' as [Status], '" & Replace(User.txtUsername.Text, "'", "''") & "' as [UserID], '" & Replace(txtReceiptNo.Text, "'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Replace(Button15.Text, "'", "''") & "'"

            Save.IxvoTrainsert(sql)
            lbItem.Text = Button15.Text

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)
            ItemCell()
            lbItem.Text = Button15.Text
            ' Records the ID that a repeat click on Button15 will increment.
            txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal

            Dim a As DataGridViewRow
            For Each a In ItemGridView.Rows
                ' Totals come from cell 3 of each row; the last row's pass sets the final text.
                tot = tot + a.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
            da.Dispose()
        End If
        ' The quantity resets to 1 whichever branch ran.
        Me.txtQty.Text = "1"
    End Sub

    ''' <summary>
    ''' Button14's copy of the same flow, which depends on the same state in txtItem, lbItem,
    ''' txtTransID and txtReceiptNo.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        'SubCategory Button selection
        If txtItem.Text = "" Then
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" & Replace(Button14.Text, "'", "''") & " ')"
            txtItem.Text = Button14.Text
            Catbtn()

        ElseIf lbItem.Text = Button14.Text Then
            ' Quantity and Amount are updated together for the single row named by txtTransID.
            Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price " _
                     & "WHERE ((Transaction.ID)= " & Val(txtTransID.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " )")

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)

            ItemCell()
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal


            Dim e1 As DataGridViewRow
            For Each e1 In ItemGridView.Rows
                tot = tot + e1.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
        Else
            ''Function Hold and Link Item
            Button48.Text = "Hold"
            ' Only a "None" receipt triggers a recount, so later inserts share the number set
            ' here.
            If txtReceiptNo.Text = "None" Then
                usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                ReceiptGridView.Visible = False
                usableselect.filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

            End If

            ' Inserts nothing when no Item is named like Button14's caption.
            sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" _
                & "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & Replace(txtQty.Text, "'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & Replace(txtOrder.Text, "'", "''") _
                  & "' as [Status], '" & Replace(User.txtUsername.Text, "'", "''") & "' as [UserID], '" & Replace(txtReceiptNo.Text, "'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Replace(Button14.Text, "'", "''") & "'"

            Save.IxvoTrainsert(sql)
            lbItem.Text = Button14.Text

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)
            ItemCell()
            lbItem.Text = Button14.Text
            ' The increment branch relies on this ID matching the line just added.
            txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal

            Dim a As DataGridViewRow
            For Each a In ItemGridView.Rows
                ' With Amounts 1.00, 2.00 and 4.00 and no tax, the last pass leaves a subtotal of
                ' 7.00.
                tot = tot + a.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
            da.Dispose()
        End If
        ' Leaves 1 as the default quantity for the next click.
        Me.txtQty.Text = "1"
    End Sub

    ''' <summary>
    ''' Button13's copy of the same three-way flow.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        'SubCategory Button selection
        If txtItem.Text = "" Then
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" & Replace(Button13.Text, "'", "''") & " ')"
            txtItem.Text = Button13.Text
            Catbtn()

        ElseIf lbItem.Text = Button13.Text Then
            ' An empty txtTransID becomes ID 0 in this statement.
            Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price " _
                     & "WHERE ((Transaction.ID)= " & Val(txtTransID.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " )")

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)

            ItemCell()
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal


            Dim e1 As DataGridViewRow
            For Each e1 In ItemGridView.Rows
                tot = tot + e1.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
        Else
            ''Function Hold and Link Item
            Button48.Text = "Hold"
            ' A receipt number is derived only from the "None" state; a value already in the box
            ' is kept.
            If txtReceiptNo.Text = "None" Then
                usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                ReceiptGridView.Visible = False
                usableselect.filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

            End If

            ' The order text is stored as Status, which is how the reload below finds this line
            ' again.
            sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" _
                & "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & Replace(txtQty.Text, "'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & Replace(txtOrder.Text, "'", "''") _
                  & "' as [Status], '" & Replace(User.txtUsername.Text, "'", "''") & "' as [UserID], '" & Replace(txtReceiptNo.Text, "'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Replace(Button13.Text, "'", "''") & "'"

            Save.IxvoTrainsert(sql)
            lbItem.Text = Button13.Text

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)
            ItemCell()
            lbItem.Text = Button13.Text
            ' Needs a current row after the refill; its ID is what a repeat click increments.
            txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal

            Dim a As DataGridViewRow
            For Each a In ItemGridView.Rows
                tot = tot + a.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
            da.Dispose()
        End If
        ' The quantity is reset whichever branch ran.
        Me.txtQty.Text = "1"
    End Sub

    ''' <summary>
    ''' Button18's copy of the flow. Like Button10_Click, it also rewrites txtReceiptNo inside the
    ''' totals loop.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        'SubCategory Button selection
        If txtItem.Text = "" Then
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE (SubCategoryID ='" & Replace(Button18.Text, "'", "''") & " ')"
            txtItem.Text = Button18.Text
            Catbtn()

        ElseIf lbItem.Text = Button18.Text Then
            ' Adds one to the line named by txtTransID and recomputes its Amount in the same
            ' statement.
            Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price " _
                     & "WHERE ((Transaction.ID)= " & Val(txtTransID.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " )")

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)

            ItemCell()
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal


            Dim e1 As DataGridViewRow
            For Each e1 In ItemGridView.Rows
                tot = tot + e1.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
            Next
        Else
            ''Function Hold and Link Item
            Button48.Text = "Hold"
            ' The count of grouped receipt numbers becomes the receipt number only while the box
            ' reads "None".
            If txtReceiptNo.Text = "None" Then
                usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                ReceiptGridView.Visible = False
                usableselect.filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString

            End If

            ' Each Item named like the caption yields one line; a name with no match yields none.
            sql = "INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" _
                & "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, '" & Replace(txtQty.Text, "'", "''") & "' as [Qty], Qty*Item.Price as [Amount], '" & Replace(txtOrder.Text, "'", "''") _
                  & "' as [Status], '" & Replace(User.txtUsername.Text, "'", "''") & "' as [UserID], '" & Replace(txtReceiptNo.Text, "'", "''") & "' as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName='" & Replace(Button18.Text, "'", "''") & "'"

            Save.IxvoTrainsert(sql)
            lbItem.Text = Button18.Text

            usableselect.IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)='" & Replace(Me.txtOrder.Text, "'", "''") & "'))")
            usableselect.filltable(ItemGridView)
            ItemCell()
            lbItem.Text = Button18.Text
            ' Stores the ID for a later repeat click on Button18.
            txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString
            ItemGridView.Columns(4).Visible = False
            ItemGridView.Columns(5).Visible = False
            Me.ItemGridView.Refresh()
            Dim tot As Decimal

            Dim a As DataGridViewRow
            For Each a In ItemGridView.Rows
                tot = tot + a.Cells(3).Value
                Me.txtSubTotal.Text = tot.ToString
                Me.txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
                Me.txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
                ' Sets the receipt box from ReceiptGridView's current count on every row; with an
                ' empty ItemGridView the box is left as it was.
                Me.txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString
            Next
            da.Dispose()
        End If
        ' The quantity returns to 1 after every click.
        Me.txtQty.Text = "1"
    End Sub
End Class
