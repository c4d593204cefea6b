' Records a stock adjustment for one item. On load, the combo box is bound to the Item table,
' showing names and keeping IDs as values. Button1 then copies that item's fields, plus the new
' quantity from LbNewQty, into ItemLocation.
Imports System.Data.OleDb
Public Class AdjustmentInvLoc
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim sql As String

    Private Sub InvMainLoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As OleDbConnection
        Dim sqlquery As String
        Dim da As New OleDbDataAdapter
        Dim da1 As New OleDbDataAdapter
        Dim da2 As New OleDbDataAdapter

        conn = IxvoTradb.IxvoTraconn

        sqlquery = "Select ID, ItemName from Item"
        Try
            conn.Open()
            da = New OleDbDataAdapter(sqlquery, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            With CboItemNo
                .DataSource = dt
                .DisplayMember = "ItemName"
                .ValueMember = "ID"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        ' This runs after the Try, so the shared connection is closed whether or not the load
        ' failed.
        conn.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The insert-select matches on the displayed item name, not the combo's ID value. A name
        ' shared by several Item rows adds one ItemLocation row per match, and an unknown name
        ' adds none.
        sql = "INSERT INTO ItemLocation ( ItemID, Description, CategoryID, IssueUnitCost, OnHandAdjus) " & _
           " SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Item.IssueUnitCost, '" & Replace(LbNewQty.Text, "'", "''") & "' as [OnHandAdjus]" & _
           " FROM(Item)" & _
           " WHERE (((Item.ItemName)='" & Replace(CboItemNo.Text, "'", "''") & "'))"
        IxvoTrainsert(sql)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
