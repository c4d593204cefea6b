' A Windows Forms screen lists items, filters them by subcategory, and shows the full record and
' stock for a clicked row. Each grid is loaded in two steps: a query is set with
' usableselect.IxvoTraselect, then shown with filltable on the target grid. The category combo is
' bound to subcategory rows over an OleDb connection, and changing its text re-queries the item
' list. The insert, edit and category buttons open other forms modally. Delete removes the
' selected item and reloads the list.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Globalization.CultureInfo

Public Class ItemAndInventory

    Private Sub ItemAndInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemTableAdapter.Fill(Me.DatastoreDataSet6.Item)
        ' Setting Text raises CboCateg_TextChanged. The unfiltered query that follows then
        ' replaces whatever that handler loaded.
        CboCateg.Text = "All Category"
        usableselect.IxvoTraselect("SELECT ID, ID as [Item Number], ItemName as [Description], SubCategoryID as [Item Category], " & _
                          "Classification, Price as [Amount], AccCode FROM Item")
        usableselect.filltable(ItemListGridView)
        ' This loads data into the datagrid
        ItemListGridView.Columns(6).Visible = False
        ' Column 5 is Amount (Price). The "n2" format shows 1234.5 as 1,234.50, with separators
        ' depending on the culture.
        ItemListGridView.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ItemListGridView.Columns(5).DefaultCellStyle.Format = "n2"
        ' The count is taken once here. Filtering or deleting later does not update it.
        txtTotalItem.Text = ItemListGridView.Rows.Count.ToString

        'Displaying the list of Categories

        Dim objConn As OleDbConnection
        Dim objCmd1 As OleDbDataAdapter = New OleDbDataAdapter

        objConn = IxvoTradb.IxvoTraconn()

        Dim strSQLcmd1 = "Select ID, categname from subcategory"

        Try

            objConn.Open()
            objCmd1 = New OleDbDataAdapter(strSQLcmd1, objConn)
            Dim ProdDataTable1 As New DataTable
            objCmd1.Fill(ProdDataTable1)

            With CboCateg
                .DataSource = ProdDataTable1
                ' Display and value are both the subcategory ID. That ID is the value the filter
                ' compares with Item.SubCategoryID.
                .DisplayMember = "ID"
                .ValueMember = "ID"
            End With

        Catch ex As Exception
            ' A failed open or fill is only reported. The combo keeps its previous items.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try


        ' The connection is closed outside the Try, so this runs after a failure too.
        objConn.Close()

    End Sub

    Private Sub CboCateg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCateg.TextChanged
        ' Empty text lists every item. Any other text is treated as a subcategory ID, with single
        ' quotes doubled so the value stays inside the SQL literal.
        If CboCateg.Text = "" Then
            usableselect.IxvoTraselect("SELECT ID, ID as [Item Number], ItemName as [Description], SubCategoryID as [Item Category], Classification, Price as [Amount], AccCode FROM Item")
            usableselect.filltable(ItemListGridView)
            ItemListGridView.Columns(6).Visible = False
        Else
            usableselect.IxvoTraselect("SELECT ID, ID as [Item Number], ItemName as [Description], SubCategoryID as [Item Category], Classification, Price as [Amount], AccCode FROM Item " & _
                              "WHERE SubCategoryID= '" & Replace(CboCateg.Text, "'", "''") & "'")
            usableselect.filltable(ItemListGridView)
            ItemListGridView.Columns(6).Visible = False
        End If
    End Sub

    Private Sub btnCateMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCateMenu.Click
        Categories.ShowDialog()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        AddItem.ShowDialog()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCateg.SelectedIndexChanged
        usableselect.IxvoTraselect("SELECT id, SubCategoryID FROM Item")

    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        EditItem.ShowDialog()
    End Sub

    Private Sub ItemListGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemListGridView.CellClick
        If ItemListGridView.CurrentRow Is Nothing Then Exit Sub
        ' The cells are read by position: 0 is ID, 2 is Description, 3 is the category and 6 is
        ' AccCode. Reordering the list SELECT shifts these indexes.
        txtItemId.Text = ItemListGridView.CurrentRow.Cells(0).Value.ToString
        txtItemName.Text = ItemListGridView.CurrentRow.Cells(2).Value.ToString
        txtItemStatus.Text = "Active"
        txtCategory.Text = ItemListGridView.CurrentRow.Cells(3).Value.ToString
        txtAccCode.Text = ItemListGridView.CurrentRow.Cells(6).Value.ToString
        ' The complete Item row for the clicked ID is loaded into EditGridView.
        usableselect.IxvoTraselect("SELECT Item.[ID], Item.[ItemName], Item.[Barcode], Item.[LocationID], " & _
                      " Item.[SubCategoryID], Item.[Classification], Item.[TransStatus], " & _
                      " Item.[VendorID], Item.[TaxRateID], Item.[ReorderLevel], Item.[MinStockLevel], " & _
                      " Item.[WarrantyReturns], Item.[PurchasePrice], Item.[IssueUnitCost], " & _
                      " Item.[Price], Item.[PictureFilename], Item.[ExpirationDate], Item.[ItemUnitID], " & _
                      " Item.[ItemTypeID], Item.[PurchasePriceTypeID], Item.[StandardCost], Item.[Description], " & _
                      " Item.[Volume], Item.[Weight], Item.[cuft], Item.[Inactive], Item.[LastReceivedDate], Item.[AccCode] FROM Item WHERE ID='" & Replace(txtItemId.Text, "'", "''") & "'")
        usableselect.filltable(EditGridView)

        ' Stock is summed over all locations. Main on hand is OnHandLoc - QtySold - OnHandAdjus,
        ' for example 50 - 12 - 3 = 35; store room on hand is OnStoreLoc - OnStoreAdj. HAVING on
        ' one ItemID gives at most one row.
        usableselect.IxvoTraselect("SELECT ItemLocation.ItemID, Sum([OnHandLoc]-[QtySold]-[OnHandAdjus]) AS [On Hand Main Location], Sum([OnStoreLoc]-[OnStoreAdj]) AS [On Hand Store Room] " & _
            " FROM(ItemLocation)GROUP BY ItemLocation.ItemID " & _
                                   " HAVING(((ItemLocation.ItemID) = '" & Replace(txtItemId.Text, "'", "''") & "'))")
        usableselect.filltable(InvGridView)
        ' The widths are set after filltable because the grid's columns come from the query
        ' result.
        InvGridView.Columns(1).Width = 170
        InvGridView.Columns(2).Width = 170
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The ID comes from txtItemId, which holds the row last clicked in the list. The reload
        ' after the delete repeats the load-time column hiding and Amount formatting.
        Save.IxvoTradelete("DELETE * FROM Item WHERE Item.ID = '" & Replace(txtItemId.Text, "'", "''") & "'")
        usableselect.IxvoTraselect("SELECT ID, ID as [Item Number], ItemName as [Description], SubCategoryID as [Item Category], Classification, Price as [Amount], AccCode FROM Item")
        usableselect.filltable(ItemListGridView)
        ItemListGridView.Columns(6).Visible = False
        ItemListGridView.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ItemListGridView.Columns(5).DefaultCellStyle.Format = "n2"
    End Sub

    Private Sub txtCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCategory.TextChanged

    End Sub
End Class
