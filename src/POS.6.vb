Partial Public Class POS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The rows Catbtn last read, and the first of them on the buttons; 27 captions make a page.
    ''' </summary>
    Private captionRows As New DataTable
    Private captionStart As Integer

    ''' <summary>
    ''' The item buttons in the order they stand on the screen, row by row.
    ''' </summary>
    Private ReadOnly Property ItemButtons As Button()
        Get
            Return {Button1, Button2, Button3, Button6, Button5, Button4, Button9, Button8, Button7, Button12, Button11, Button10, Button15, Button14, Button13, _
                    Button18, Button17, Button16, Button21, Button20, Button19, Button24, Button23, Button22, Button27, Button26, Button25}
        End Get
    End Property

    ''' <summary>
    ''' Puts column 1 of each row of the query in sql (the item names of a sub-category, or the
    ''' sub-categories of the outlet) on the item buttons, in order, from the first page.
    ''' </summary>
    Sub Catbtn(ByVal ParamArray values() As Object)
        IxvoTraselect(sql, values)
        captionRows = filltable()
        captionStart = 0
        ShowCaptions()
    End Sub

    Private Sub ShowCaptions()
        Dim buttons() As Button = ItemButtons
        For i As Integer = 0 To buttons.Length - 1
            Dim row As Integer = captionStart + i
            buttons(i).Text = If(row < captionRows.Rows.Count, captionRows.Rows(row)(1).ToString, "")
            buttons(i).Visible = buttons(i).Text <> ""
        Next
        lbPage.Text = (captionStart \ buttons.Length + 1).ToString
    End Sub

    ''' <summary>
    ''' Back to the sub-categories of the outlet in txtLoc.
    ''' </summary>
    Private Sub ShowSubCategories()
        txtItem.Text = ""
        lbItem.Text = ""
        sql = "SELECT id, id FROM subcategory WHERE Location=? ORDER BY id"
        Catbtn(txtLoc.Text)
    End Sub

    ''' <summary>
    ''' Reloads the open order (the lines whose Status is txtOrder) and its totals.
    ''' </summary>
    Sub LoadOrder()
        IxvoTraselect("SELECT ID, Qty, Description, Amount, Print, ReceiptNo FROM([Transaction])WHERE (((Status)=?))", txtOrder.Text)
        filltable(ItemGridView)
        ItemCell()
        ItemGridView.Columns(4).Visible = False
        ItemGridView.Columns(5).Visible = False
        Dim tot As Decimal
        For Each row As DataGridViewRow In ItemGridView.Rows
            tot += row.Cells(3).Value
        Next
        txtSubTotal.Text = tot.ToString
        txtTotal.Text = Val(txtSubTotal.Text) + Val(txtTaxTotal.Text)
        txtTotalDue.Text = Val(txtTotal.Text) - Val(txtTendered.Text)
    End Sub

    ''' <summary>
    ''' Clears the screen for the next order.
    ''' </summary>
    Private Sub NewOrder()
        txtReceiptNo.Text = "None"
        txtTableNo.Text = ""
        txtTransID.Text = ""
        txtQty.Text = "1"
        txtTendered.Text = "0.00"
        LoadOrder()
        ShowSubCategories()
    End Sub

    Private Sub POS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim outlets() As Button = {Button41, Button40, Button39, Button38, Button37, Button36}
        Dim labels() As Label = {DisplayLocation.lbLoc1, DisplayLocation.lbLoc2, DisplayLocation.lbLoc3, DisplayLocation.lbLoc4, DisplayLocation.lbLoc5, DisplayLocation.lbLoc6}
        For i As Integer = 0 To outlets.Length - 1
            outlets(i).Text = labels(i).Text
            outlets(i).Visible = labels(i).Text <> ""
        Next
        txtLoc.Text = DisplayLocation.lbLoc1.Text
        NewOrder()
    End Sub

    Private Sub txtLoc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLoc.TextChanged
        ShowSubCategories()
    End Sub

    ''' <summary>
    ''' The item buttons that have no handler of their own: the same three modes as
    ''' Button10_Click, keyed on the pressed button's caption.
    ''' </summary>
    Private Sub ItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, _
            Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button11.Click, Button12.Click, Button22.Click, Button23.Click, _
            Button24.Click, Button25.Click, Button26.Click, Button27.Click
        Dim caption As String = CType(sender, Button).Text
        If txtItem.Text = "" Then
            sql = "SELECT ID, ItemName, SubCategoryID FROM Item WHERE SubCategoryID=?"
            txtItem.Text = caption
            Catbtn(caption)
        ElseIf lbItem.Text = caption Then
            Save.IxvoTraupdate("UPDATE [Transaction] SET [Transaction].Qty=[Transaction].Qty +'1', [Transaction].Amount= ([Transaction].Qty + '1')*[Transaction].Price WHERE ((Transaction.ID)= ?)", Val(txtTransID.Text))
            LoadOrder()
        Else
            Button48.Text = "Hold"
            If txtReceiptNo.Text = "None" Then
                usableselect.IxvoTraselect("Select ReceiptNo FROM [Transaction]GROUP BY ReceiptNo")
                usableselect.filltable(ReceiptGridView)
                txtReceiptNo.Text = ReceiptGridView.Rows.Count.ToString
            End If
            Save.IxvoTrainsert("INSERT INTO [Transaction] ( ItemID, Description, Barcode, Location, CategoryID, TaxRateID, Price, Qty, Amount, Status, UserID, ReceiptNo, AccCode )" _
                & "SELECT Item.ID, Item.ItemName, Item.Barcode, Item.LocationID, Item.SubCategoryID, Item.TaxRateID, Price, ? as [Qty], ?*Item.Price as [Amount], ? as [Status], ? as [UserID], ? as [ReceiptNo], Item.AccCode FROM Item WHERE ItemName=?", _
                Val(txtQty.Text), Val(txtQty.Text), txtOrder.Text, User.txtUsername.Text, Val(txtReceiptNo.Text), caption)
            LoadOrder()
            Button45_Click(sender, e)
        End If
        txtQty.Text = "1"
    End Sub

    ''' <summary>
    ''' Menu Group: back to the sub-categories.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ShowSubCategories()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        If captionStart > 0 Then
            captionStart -= ItemButtons.Length
            ShowCaptions()
        End If
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        If captionStart + ItemButtons.Length < captionRows.Rows.Count Then
            captionStart += ItemButtons.Length
            ShowCaptions()
        End If
    End Sub

    ''' <summary>
    ''' A clicked line becomes the current one, for Remove, Modify and a repeat press.
    ''' </summary>
    Private Sub ItemGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemGridView.CellClick
        If ItemGridView.CurrentRow Is Nothing Then Return
        txtTransID.Text = ItemGridView.CurrentRow.Cells(0).Value.ToString
        lbItem.Text = ItemGridView.CurrentRow.Cells(2).Value.ToString
    End Sub

    ''' <summary>
    ''' Current Item: the line added last becomes the current one.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Dim last As DataGridViewRow = ItemGridView.Rows.Cast(Of DataGridViewRow).OrderBy(Function(r) CLng(r.Cells(0).Value)).LastOrDefault()
        If last Is Nothing Then Return
        ItemGridView.CurrentCell = last.Cells(1)
        txtTransID.Text = last.Cells(0).Value.ToString
        lbItem.Text = last.Cells(2).Value.ToString
    End Sub

    ''' <summary>
    ''' Remove voids the current line; it leaves the order and the totals.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If txtTransID.Text = "" Then Return
        Save.IxvoTraupdate("UPDATE [Transaction] SET Status=?, VoidReason=? WHERE ID=?", txtVoid.Text, txtVoidReason.Text, Val(txtTransID.Text))
        txtTransID.Text = ""
        lbItem.Text = ""
        LoadOrder()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        If txtTransID.Text <> "" Then Modify.ShowDialog()
    End Sub

    ''' <summary>
    ''' Hold puts the open order on hold under its table number and clears the screen; on an empty
    ''' screen the same button recalls a held order.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        If ItemGridView.Rows.Count = 0 Then
            HoldItems.ShowDialog()
            Return
        End If
        Save.IxvoTraupdate("UPDATE [Transaction] SET Status=?, TableNo=? WHERE Status=?", txtHoldStatus.Text, Val(txtTableNo.Text), txtOrder.Text)
        NewOrder()
        Button48.Text = "Recall"
    End Sub

    ''' <summary>
    ''' Prints the open order's receipt on the receipt printer.
    ''' </summary>
    Private Sub PrintReceipt()
        StartPrint()
        PrintHeader()
        PrintSemiHeader()
        PrintSemiHeader1()
        PrintBody()
        PrintSemiBody()
        PrintFooter()
        EndPrint()
    End Sub

    ''' <summary>
    ''' Payment/Receipt: records the payment as a 'New' cash payment, marks the lines sold and
    ''' printed, prints the receipt and clears the screen.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        If ItemGridView.Rows.Count = 0 Then Return
        Save.IxvoTrainsert("INSERT INTO Payment (PaymentMethod, Amount, Status, ReceiptNo) VALUES (?, ?, ?, ?)", txtCash.Text, Val(txtTotal.Text), "New", Val(txtReceiptNo.Text))
        Save.IxvoTraupdate("UPDATE [Transaction] SET Status=?, Print=? WHERE Status=?", txtSalesStatus.Text, txtpostPrint.Text, txtOrder.Text)
        PrintReceipt()
        NewOrder()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If ItemGridView.Rows.Count > 0 Then PrintReceipt()
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        NewOrder()
    End Sub

    ''' <summary>
    ''' Log Off closes the sales screen, which refuses while an order is open, and signs out.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Me.Close()
        If Not Me.Visible Then IxvoTraPOS.ToolStripButton5.PerformClick()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ClosedCheck.ShowDialog()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        txtScan.Text = ""
        txtScan.Focus()
    End Sub

    ''' <summary>
    ''' Scan Item: the scanned item number goes to lbScanItem and its line is added as
    ''' txtScan_LostFocus adds it.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        lbScanItem.Text = txtScan.Text
        txtScan_LostFocus(txtScan, e)
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        txtQty.Focus()
        txtQty.SelectAll()
    End Sub

End Class
