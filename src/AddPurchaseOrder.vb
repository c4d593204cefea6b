' Creates a new purchase order or edits an existing one, together with its detail lines. On load
' it chooses new or edit mode from PurchaseOrder.lbId: it either derives the next order ID or
' copies the header fields from the selected row of PurchaseOrder.DataGridView1, then lists the
' order's detail lines in two grids. Clicking a row in either grid stores that line's ID in
' LbDetailId. Change and double-click use it to load the line into AddPurchaseDetail, and Insert
' opens the same dialog blank. OK writes the header to PurchaseOrders with a total summed from the
' Amount column, reloads the parent list and closes.
Imports System.Data
Imports System.Data.OleDb
Public Class AddPurchaseOrder
    ''' <summary>
    ''' cmd and da are shared by the load and detail-lookup handlers, and each handler points them
    ''' at a new query before filling a table.
    ''' </summary>
    Dim cmd As New OleDbCommand, cmd1 As New OleDbCommand
    Dim da As New OleDbDataAdapter, da1 As New OleDbDataAdapter
    ''' <summary>
    ''' Both sql and sql1 are String. sql holds the query most recently assigned by a handler.
    ''' </summary>
    Dim sql, sql1 As String


    Private Sub AddPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Loads the Vendor table of DatastoreDataSet5 through its table adapter before any order
        ' data is read.
        Me.VendorTableAdapter.Fill(Me.DatastoreDataSet5.Vendor)

        ' The text "Label1" on PurchaseOrder.lbId means no existing order was chosen, so the form
        ' works in new-order mode; any other text is taken as the ID of the order to edit.
        If PurchaseOrder.lbId.Text = "Label1" Then

            sql = "SELECT PurchaseOrderID FROM PurchaseOrders"

            Try
                ' The connection is only opened and closed around setting up cmd. da.Fill opens a
                ' closed connection itself and closes it again, so the fill below still runs after
                ' con.Close.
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
            Try
                Dim dt As New DataTable
                da.SelectCommand = cmd
                da.Fill(dt)

                ' The next ID is the number of existing rows plus one. For example, three orders
                ' give "4" and an empty table gives "1".
                If (dt.Rows.Count > 0) Then
                    LbId.Text = dt.Rows.Count + 1
                    CboCrBy.Text = User.txtUsername.Text
                Else
                    LbId.Text = "1"
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try

        Else
            ' In edit mode the header fields come from the parent grid by cell position: 1 gives
            ' the vendor, 4 the creator, 5 the creation date, 6 goes to txtSubmited and 7 to
            ' txtExpctDeliv. btnOK writes them back in the same pairing.
            LbId.Text = PurchaseOrder.lbId.Text
            CboVendor.Text = PurchaseOrder.DataGridView1.CurrentRow.Cells(1).FormattedValue
            CboCrBy.Text = PurchaseOrder.DataGridView1.CurrentRow.Cells(4).FormattedValue
            txtCreat.Text = PurchaseOrder.DataGridView1.CurrentRow.Cells(5).FormattedValue
            txtExpctDeliv.Text = PurchaseOrder.DataGridView1.CurrentRow.Cells(7).FormattedValue
            txtSubmited.Text = PurchaseOrder.DataGridView1.CurrentRow.Cells(6).FormattedValue
            PurchaseOrder.DataGridView1.Columns(5).DefaultCellStyle.Format = DateString
            PurchaseOrder.DataGridView1.Columns(7).DefaultCellStyle.Format = DateString
            PurchaseOrder.DataGridView1.Columns(1).DefaultCellStyle.Format = Me.Text
            PurchaseOrder.DataGridView1.Columns(4).DefaultCellStyle.Format = Me.Text
            PurchaseOrder.DataGridView1.Columns(6).DefaultCellStyle.Format = Me.Text
        End If
        ' The detail columns are, in order: ID, PurchaseOrderID, Item Name, Quantity, Unit Cost
        ' and Amount. Amount is computed in the query as quantity times unit cost, and btnOK
        ' totals it by its index 5.
        IxvoTraselect("SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.PurchaseOrderID, PurchaseOrderDetails.ItemID as [Item Name], PurchaseOrderDetails.OrderQuantity as [Quantity], PurchaseOrderDetails.UnitCost as [Unit Cost], PurchaseOrderDetails.OrderQuantity*PurchaseOrderDetails.UnitCost as [Amount] FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.PurchaseOrderID=" & LbId.Text & "")
        filltable(PuDetailGridView)
        With PuDetailGridView
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' "n" and "n2" give number formatting with group separators; n2 fixes two decimals for
            ' cost and amount.
            .Columns(3).DefaultCellStyle.Format = "n"
            .Columns(4).DefaultCellStyle.Format = "n2"
            .Columns(5).DefaultCellStyle.Format = "n2"
            ' Hides PurchaseOrderID, which repeats LbId for every row.
            .Columns(1).Visible = False
        End With
        ' Change and Delete are only enabled when the order already has detail lines to act on.
        If PuDetailGridView.RowCount > 0 Then
            btnChange.Enabled = True
            btnDelete.Enabled = True
        Else
            btnChange.Enabled = False
            btnDelete.Enabled = False
        End If

        ' The creator box is set to the logged-in user from User.txtUsername, in both modes.
        CboCrBy.Text = User.txtUsername.Text

        ' The second grid shows the same lines for receiving: ID, item, quantity, received date
        ' and posting flag. Its column 0 is the ID used by its CellClick handler.
        IxvoTraselect("SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.ItemID as [Item Name], PurchaseOrderDetails.OrderQuantity as [Quantity], PurchaseOrderDetails.DateReceived as [Received Date], PurchaseOrderDetails.PostedToInventory As [Add To Inventory] FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.PurchaseOrderID=" & LbId.Text & "")
        filltable(InvRecGridView)
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' Resets LbDetailId to its "nothing selected" marker, so a later Change asks for a
        ' selection until a grid row is clicked again.
        LbDetailId.Text = "LbDetail"
        AddPurchaseDetail.btnSelect.Enabled = True
        ' ShowDialog blocks until the detail dialog closes. The resets that follow clear the
        ' default instance's fields so the next opening starts blank, with the receiver defaulted
        ' to the current user.
        AddPurchaseDetail.ShowDialog()
        AddPurchaseDetail.txtOrderNo.Text = ""
        AddPurchaseDetail.txtItemID.Text = ""
        AddPurchaseDetail.txtOrderQty.Text = "0"
        AddPurchaseDetail.txtOrderQty.Text = "0"
        AddPurchaseDetail.txtExpcDel.Text = ""
        AddPurchaseDetail.txtActDel.Text = "0"
        AddPurchaseDetail.txtAdjQty.Text = "0"
        AddPurchaseDetail.txtRecInit.Text = User.txtUsername.Text
        AddPurchaseDetail.txtOrderInt.Text = ""
        AddPurchaseDetail.txtComment.Text = ""
        AddPurchaseDetail.txtRecQty.Text = "0"
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        ' "LbDetail" is the marker for no selected line. Otherwise LbDetailId holds a
        ' PurchaseOrderDetails.ID taken from a grid click.
        If LbDetailId.Text = "LbDetail" Then
            MsgBox("Select to Change")
        Else
            Dim dt As New DataTable
            ' Item selection is turned off while an existing line is edited; Insert and OK turn it
            ' back on.
            AddPurchaseDetail.btnSelect.Enabled = False

            sql = "SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.PurchaseOrderID, PurchaseOrderDetails.OrderNo, PurchaseOrderDetails.ItemID, PurchaseOrderDetails.OrderQuantity, PurchaseOrderDetails.UnitCost, PurchaseOrderDetails.DateReceived, PurchaseOrderDetails.DeliveryDate, PurchaseOrderDetails.ActualQty, PurchaseOrderDetails.AdjustedQty, PurchaseOrderDetails.ReceivedBy, PurchaseOrderDetails.OrderBy, PurchaseOrderDetails.Comment, PurchaseOrderDetails.ReceivedQty, PurchaseOrderDetails.ItID FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.ID=" & LbDetailId.Text & ""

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
            Try

                da.SelectCommand = cmd
                da.Fill(dt)

                If (dt.Rows.Count > 0) Then
                    ' Fields are copied by position in the SELECT list. Later assignments
                    ' overwrite earlier ones, so txtItemID ends with ItID (index 14) and
                    ' txtOrderQty with OrderQuantity (index 4).
                    AddPurchaseDetail.txtOrderNo.Text = dt.Rows(0)(2).ToString()
                    AddPurchaseDetail.txtItemID.Text = dt.Rows(0)(2).ToString()
                    AddPurchaseDetail.txtOrderQty.Text = dt.Rows(0)(3).ToString()
                    AddPurchaseDetail.txtOrderQty.Text = dt.Rows(0)(4).ToString()
                    AddPurchaseDetail.txtExpcDel.Text = dt.Rows(0)(7).ToString()
                    AddPurchaseDetail.txtActDel.Text = dt.Rows(0)(8).ToString()
                    AddPurchaseDetail.txtAdjQty.Text = dt.Rows(0)(9).ToString()
                    AddPurchaseDetail.txtRecInit.Text = dt.Rows(0)(10).ToString()
                    AddPurchaseDetail.txtOrderInt.Text = dt.Rows(0)(11).ToString()
                    AddPurchaseDetail.txtComment.Text = dt.Rows(0)(12).ToString()
                    AddPurchaseDetail.txtRecQty.Text = dt.Rows(0)(13).ToString()

                    AddPurchaseDetail.txtItemID.Text = dt.Rows(0)(14).ToString()
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            ' The dialog opens even if the lookup failed or found no row, and in that case it
            ' shows whatever values its fields already held.
            AddPurchaseDetail.ShowDialog()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub PuDetailGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PuDetailGridView.CellClick
        ' In this grid cell 1 is the hidden PurchaseOrderID column and cell 0 is the detail ID.
        ' That ID is what Change and double-click look up.
        lbItem.Text = PuDetailGridView.CurrentRow.Cells(1).Value.ToString
        LbDetailId.Text = PuDetailGridView.CurrentRow.Cells(0).Value.ToString

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        AddPurchaseDetail.btnSelect.Enabled = True

        ' The same marker as on load decides between inserting a new header and updating the
        ' existing one.
        If PurchaseOrder.lbId.Text = "Label1" Then

            Dim Total As Decimal
            Dim PTotal As String

            ' Sums the Amount column, index 5. For example, lines of 2 × 10.00 and 1 × 5.50 give
            ' 25.5. With no rows PTotal stays Nothing and concatenates as an empty string.
            For Each row As DataGridViewRow In PuDetailGridView.Rows
                Total += row.Cells(5).Value
                PTotal = Total.ToString
            Next
            ' Single quotes in user text are doubled so they stay inside the SQL string literals.
            ' The status is always written as 'New'.
            IxvoTrainsert("INSERT INTO PurchaseOrders(PurchaseOrderID, VendorID,  StatusID, PaymentAmount, CreatedBy,  CreationDate, SubmittedBy, SubmittedDate) " & _
                          " VALUES(" & LbId.Text & ", '" & Replace(CboVendor.Text, "'", "''") & "', 'New', '" & PTotal & "',  '" & Replace(CboCrBy.Text, "'", "''") & "', '" & Replace(txtCreat.Text, "'", "''") & "', '" & Replace(txtSubmited.Text, "'", "''") & "',  '" & Replace(txtExpctDeliv.Text, "'", "''") & "')")

            ' Reloads the parent list so the new order appears there, using short column aliases
            ' for display.
            IxvoTraselect("SELECT PurchaseOrders.PurchaseOrderID As [#], PurchaseOrders.VendorID As [Vendor],  PurchaseOrders.StatusID As [Status], PurchaseOrders.PaymentAmount As [Amount],  PurchaseOrders.CreatedBy As [Submitted By], PurchaseOrders.CreationDate As [Submitted],  PurchaseOrders.SubmittedBy as [Approved By], PurchaseOrders.SubmittedDate as [Approved]  FROM(PurchaseOrders)")
            filltable(PurchaseOrder.DataGridView1)
            With PurchaseOrder.DataGridView1
                .Columns(0).Visible = True
                .Columns(0).Width = 30
                .Columns(2).Width = 70
                .Columns(1).Width = 150
                .Columns(3).Width = 80
                ' Column 3 is the Amount alias, shown with two decimals.
                .Columns(3).DefaultCellStyle.Format = "n2"
            End With

            PurchaseOrder.Refresh()

        Else

            Dim Total As Decimal
            Dim PTotal As String

            ' The UPDATE runs once per detail row with the running total, so the last pass writes
            ' the full sum. When there are no rows, no update is issued.
            For Each row As DataGridViewRow In PuDetailGridView.Rows
                Total += row.Cells(5).Value
                PTotal = Total.ToString
                IxvoTraupdate("UPDATE PurchaseOrders SET VendorID='" & Replace(CboVendor.Text, "'", "''") & "',  StatusID='New', PaymentAmount=" & PTotal & ",  CreatedBy='" & Replace(CboCrBy.Text, "'", "''") & "',  CreationDate='" & Replace(txtCreat.Text, "'", "''") & "', SubmittedBy='" & Replace(txtSubmited.Text, "'", "''") & "',  SubmittedDate='" & Replace(txtExpctDeliv.Text, "'", "''") & "' WHERE PurchaseOrderID=" & LbId.Text & "")
            Next

            IxvoTraselect("SELECT PurchaseOrders.PurchaseOrderID As [#], PurchaseOrders.VendorID As [Vendor],  PurchaseOrders.StatusID As [Status], PurchaseOrders.PaymentAmount As [Amount],  PurchaseOrders.CreatedBy As [Submitted By], PurchaseOrders.CreationDate As [Submitted],  PurchaseOrders.SubmittedBy as [Approved By], PurchaseOrders.SubmittedDate as [Approved]  FROM(PurchaseOrders)")
            filltable(PurchaseOrder.DataGridView1)
            With PurchaseOrder.DataGridView1
                .Columns(0).Visible = True
                .Columns(0).Width = 30
                .Columns(2).Width = 70
                .Columns(1).Width = 150
                .Columns(3).Width = 80
                .Columns(3).DefaultCellStyle.Format = "n2"
            End With
            PurchaseOrder.Refresh()

        End If
        ' The form closes after either branch, even if the insert or update call reported an
        ' error.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Behaves like btnChange. The CellClick from the first click of the double-click has already
    ''' set LbDetailId to this row's ID.
    ''' </summary>
    Private Sub PuDetailGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PuDetailGridView.CellDoubleClick
        If LbDetailId.Text = "LbDetail" Then
            MsgBox("Select to Change")
        Else
            Dim dt As New DataTable
            AddPurchaseDetail.btnSelect.Enabled = False

            sql = "SELECT PurchaseOrderDetails.ID, PurchaseOrderDetails.PurchaseOrderID, PurchaseOrderDetails.OrderNo, PurchaseOrderDetails.ItemID, PurchaseOrderDetails.OrderQuantity, PurchaseOrderDetails.UnitCost, PurchaseOrderDetails.DateReceived, PurchaseOrderDetails.DeliveryDate, PurchaseOrderDetails.ActualQty, PurchaseOrderDetails.AdjustedQty, PurchaseOrderDetails.ReceivedBy, PurchaseOrderDetails.OrderBy, PurchaseOrderDetails.Comment, PurchaseOrderDetails.ReceivedQty, PurchaseOrderDetails.ItID FROM PurchaseOrderDetails WHERE PurchaseOrderDetails.ID=" & LbDetailId.Text & ""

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
            Try

                da.SelectCommand = cmd
                da.Fill(dt)

                If (dt.Rows.Count > 0) Then
                    AddPurchaseDetail.txtOrderNo.Text = dt.Rows(0)(2).ToString()
                    AddPurchaseDetail.txtItemID.Text = dt.Rows(0)(2).ToString()
                    AddPurchaseDetail.txtOrderQty.Text = dt.Rows(0)(3).ToString()
                    AddPurchaseDetail.txtOrderQty.Text = dt.Rows(0)(4).ToString()
                    AddPurchaseDetail.txtExpcDel.Text = dt.Rows(0)(7).ToString()
                    AddPurchaseDetail.txtActDel.Text = dt.Rows(0)(8).ToString()
                    AddPurchaseDetail.txtAdjQty.Text = dt.Rows(0)(9).ToString()
                    AddPurchaseDetail.txtRecInit.Text = dt.Rows(0)(10).ToString()
                    AddPurchaseDetail.txtOrderInt.Text = dt.Rows(0)(11).ToString()
                    AddPurchaseDetail.txtComment.Text = dt.Rows(0)(12).ToString()
                    AddPurchaseDetail.txtRecQty.Text = dt.Rows(0)(13).ToString()

                    AddPurchaseDetail.txtItemID.Text = dt.Rows(0)(14).ToString()
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            AddPurchaseDetail.ShowDialog()
        End If
    End Sub

    Private Sub InvRecGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvRecGridView.CellClick
        ' In this grid cell 1 is Item Name and cell 0 is the detail ID. Both grids write the same
        ' labels, so Change acts on whichever grid was clicked last.
        lbItem.Text = InvRecGridView.CurrentRow.Cells(1).Value.ToString
        LbDetailId.Text = InvRecGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub btnRLI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRLI.Click
        ' Opens PurchasetoLocation as a modal dialog and waits until it closes.
        PurchasetoLocation.ShowDialog()
    End Sub
End Class
