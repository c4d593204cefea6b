' Adds a line to a purchase order or edits an existing one, reading the order ID and the line ID
' from labels on the AddPurchaseOrder form. Choosing an item through ItemList sets txtItemID,
' whose change handler queries the Item table and fills the item name and cost labels. The OK
' handler then inserts or updates a PurchaseOrderDetails row, reruns a select, hands
' AddPurchaseOrder's detail grid to filltable and restyles its columns. Closing the form resets
' the line ID label to "LbDetail", which makes the next opening take the insert path.
Imports System.Data.OleDb

Public Class AddPurchaseDetail
    ''' <summary>
    ''' cmd and da are kept across calls: the item lookup builds its parameterised query in cmd and
    ''' then fills a table through da.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Private Sub AddPurchaseDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the defaults: the expected delivery comes from the POS form's current-date text,
        ' and ordered-by comes from the user form's username.
        txtExpcDel.Text = IxvoTraPOS.StripCurrentDate.Text
        txtOrderInt.Text = User.txtUsername.Text
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The label text "LbDetail" means no existing line is selected, so a new row is inserted;
        ' any other value is taken as the ID of the row to update.
        If AddPurchaseOrder.LbDetailId.Text = "LbDetail" Then
            ' lbCost is placed without quotes, so it goes in as a numeric literal; ReceivedBy and
            ' OrderBy are both set to the current user.
            IxvoTrainsert("INSERT INTO PurchaseOrderDetails (PurchaseOrderID, OrderNo,  ItemID, OrderQuantity, UnitCost, DeliveryDate, ActualQty, AdjustedQty, ReceivedBy, OrderBy, Comment, ReceivedQty, ItID) VALUES('" & SqlText(AddPurchaseOrder.LbId.Text) & "', '" & SqlText(txtOrderNo.Text) & "', '" & SqlText(lbIt.Text) & "',  '" & SqlText(txtOrderQty.Text) & "', " & lbCost.Text & ", '" & SqlText(txtExpcDel.Text) & "',  '" & SqlText(txtActDel.Text) & "', '" & SqlText(txtAdjQty.Text) & "', '" & SqlText(User.txtUsername.Text) & "',  '" & SqlText(User.txtUsername.Text) & "', '" & SqlText(txtComment.Text) & "', '" & SqlText(txtRecQty.Text) & "', '" & SqlText(txtItemID.Text) & "')")

            ' Reloads every line of the current order, so the grid shows the new row together with
            ' the earlier ones; Amount is computed in SQL as quantity times unit cost, so 4 at
            ' 2.50 gives 10.00.
            IxvoTraselect("SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.PurchaseOrderID, PurchaseOrderDetails.ItemID as [Item Name], PurchaseOrderDetails.OrderQuantity as [Quantity], PurchaseOrderDetails.UnitCost as [Unit Cost], PurchaseOrderDetails.OrderQuantity*PurchaseOrderDetails.UnitCost as [Amount] FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.PurchaseOrderID=" & AddPurchaseOrder.LbId.Text & "")
            filltable(AddPurchaseOrder.PuDetailGridView)

            ' Columns are addressed by index (3 Quantity, 4 Unit Cost, 5 Amount, 1 PurchaseOrderID
            ' hidden), so this styling depends on the select's column order; "n" groups thousands
            ' with the default decimals, and "n2" forces two decimals.
            AddPurchaseOrder.PuDetailGridView.Columns(3).DefaultCellStyle.Alignment = _
                DataGridViewContentAlignment.MiddleCenter
            AddPurchaseOrder.PuDetailGridView.Columns(4).DefaultCellStyle.Alignment = _
                DataGridViewContentAlignment.MiddleRight
            AddPurchaseOrder.PuDetailGridView.Columns(5).DefaultCellStyle.Alignment = _
                DataGridViewContentAlignment.MiddleRight
            AddPurchaseOrder.PuDetailGridView.Columns(3).DefaultCellStyle.Format = "n"
            AddPurchaseOrder.PuDetailGridView.Columns(4).DefaultCellStyle.Format = "n2"
            AddPurchaseOrder.PuDetailGridView.Columns(5).DefaultCellStyle.Format = "n2"
            AddPurchaseOrder.PuDetailGridView.Columns(1).Visible = False
        Else
            ' Unlike the insert, ReceivedBy and OrderBy come from the text boxes, and DeliveryDate
            ' is left unchanged.
            IxvoTraupdate("UPDATE PurchaseOrderDetails SET PurchaseOrderID='" & SqlText(AddPurchaseOrder.LbId.Text) & "', OrderNo='" & SqlText(txtOrderNo.Text) & "',  ItemID = '" & SqlText(lbIt.Text) & "', OrderQuantity = '" & SqlText(txtOrderQty.Text) & "', UnitCost = '" & SqlText(lbCost.Text) & "',  ActualQty = '" & SqlText(txtActDel.Text) & "', AdjustedQty = '" & SqlText(txtAdjQty.Text) & "',  ReceivedBy = '" & SqlText(txtRecInit.Text) & "', OrderBy = '" & SqlText(txtOrderInt.Text) & "',  Comment = '" & SqlText(txtComment.Text) & "', ReceivedQty = '" & SqlText(txtRecQty.Text) & "', ItID='" & SqlText(txtItemID.Text) & "' WHERE ID = " & AddPurchaseOrder.LbDetailId.Text & "")

            ' Filters on the line's own ID, so after an edit the grid holds only the edited row.
            IxvoTraselect("SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.PurchaseOrderID, PurchaseOrderDetails.ItemID as [Item Name], PurchaseOrderDetails.OrderQuantity as [Quantity], PurchaseOrderDetails.UnitCost as [Unit Cost], PurchaseOrderDetails.OrderQuantity*PurchaseOrderDetails.UnitCost as [Amount] FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.ID=" & AddPurchaseOrder.LbDetailId.Text & "")
            filltable(AddPurchaseOrder.PuDetailGridView)

            AddPurchaseOrder.PuDetailGridView.Columns(3).DefaultCellStyle.Alignment = _
                DataGridViewContentAlignment.MiddleCenter
            AddPurchaseOrder.PuDetailGridView.Columns(4).DefaultCellStyle.Alignment = _
                DataGridViewContentAlignment.MiddleRight
            AddPurchaseOrder.PuDetailGridView.Columns(5).DefaultCellStyle.Alignment = _
                DataGridViewContentAlignment.MiddleRight
            AddPurchaseOrder.PuDetailGridView.Columns(3).DefaultCellStyle.Format = "n"
            AddPurchaseOrder.PuDetailGridView.Columns(4).DefaultCellStyle.Format = "n2"
            AddPurchaseOrder.PuDetailGridView.Columns(5).DefaultCellStyle.Format = "n2"
            AddPurchaseOrder.PuDetailGridView.Columns(1).Visible = False
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' The dialog is modal; setting txtItemID from it fires the lookup below.
        ItemList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on every change to txtItemID, including keystrokes.
    ''' </summary>
    Private Sub ItemID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemID.TextChanged
        ' OleDb matches the ? placeholder by position, so the name "@ID" given below plays no
        ' part; only the order counts.
        sql = "SELECT Item.ID, Item.ItemName, Item.IssueUnitCost FROM(Item) WHERE (((Item.ID)=?))"

        Try
            ' The connection is open only while the command is set up and is closed before the
            ' fill; Fill opens and closes a closed connection by itself.
            con.Open()

            With cmd
                .Connection = con
                .CommandText = sql
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID", txtItemID.Text)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()

        Try

            Dim t As New DataTable
            da.SelectCommand = cmd
            da.Fill(t)
            ' Columns 1 and 2 of row 0 are ItemName and IssueUnitCost. If no item matches, Rows(0)
            ' throws, the message box appears, and the labels keep their old values.
            lbIt.Text = t.Rows(0)(1).ToString
            lbCost.Text = t.Rows(0)(2).ToString


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub AddPurchaseDetail_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs after both OK and Cancel, so an edit's line ID never carries over to the next
        ' opening.
        AddPurchaseOrder.LbDetailId.Text = "LbDetail"
    End Sub
End Class
