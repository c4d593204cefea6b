' Fills a combo box with item names and IDs from the Item table when the form loads. Button1 then
' copies the chosen item's row into ItemLocation, using the new quantity as its on-store
' adjustment, and closes the form. The insert matches the item by the combo's displayed name, so
' the list must be loaded first.
Imports System.Data.OleDb
Public Class AdjustmentStore

    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim sql As String

    Private Sub InvMainLoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim da0 As New OleDb.OleDbDataAdapter
        Dim da1 As New OleDb.OleDbDataAdapter
        Dim da2 As New OleDb.OleDbDataAdapter
        Dim sql As String
        Dim ds As DataTable

        '*******************ITEM********************

        Dim itemconn As OleDb.OleDbConnection = IxvoTradb.IxvoTraconn()

        ' ID becomes the combo's value and ItemName its displayed text.
        sql = "Select ID, ItemName from Item"

        Try
            itemconn.Open()

            da1 = New OleDb.OleDbDataAdapter(sql, itemconn)
            ds = New DataTable

            da1.Fill(ds)

            With CboItemNo
                .DataSource = ds
                .DisplayMember = "ItemName"
                .ValueMember = "ID"
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ' Close sits after the Try block, so it still runs when the fill fails and the message is
        ' shown.
        itemconn.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Single quotes are doubled so the text stays inside its SQL literal. One row is inserted
        ' for each Item whose name matches exactly, and none if no name matches.
        sql = "INSERT INTO ItemLocation ( ItemID, Description, CategoryID, IssueUnitCost, OnStoreAdj) " & _
                             " SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Item.IssueUnitCost, '" & Replace(LbNewQty.Text, "'", "''") & "' as [OnStoreAdj]" & _
                             " FROM(Item)" & _
                             " WHERE (((Item.ItemName)='" & Replace(CboItemNo.Text, "'", "''") & "'))"
        Save.IxvoTrainsert(sql)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
