''' <summary>
''' Lists every Item's name, with its ID as the value, in CboItemNo on load; Button1 then copies the
''' Item row whose name matches the combo text into a new ItemLocation row, with LbNewQty's text as
''' OnHandLoc. Loading opens its own connection from IxvoTradb.IxvoTraconn, while the insert goes
''' through Save.IxvoTrainsert, after which the form closes.
''' </summary>
Public Class InvMainLoc
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String

    Private Sub InvMainLoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim DTReceiptID As New OleDb.OleDbDataAdapter
        Dim DTAddItem As New OleDb.OleDbDataAdapter
        Dim DTAddCostRvd As New OleDb.OleDbDataAdapter
        Dim myConnect As OleDb.OleDbConnection = IxvoTradb.IxvoTraconn()
        Dim sql As String
        sql = "Select ID, ItemName from Item"
        Try
            myConnect.Open()
            DTReceiptID = New OleDb.OleDbDataAdapter(sql, myConnect)

            Dim CboReceiptID As DataTable = New DataTable()
            DTReceiptID.Fill(CboReceiptID)
            With CboItemNo
                .DataSource = CboReceiptID
                .DisplayMember = "ItemName"
                .ValueMember = "ID"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try


        ' This sits outside the Try, so the connection is closed even when the fill fails.
        myConnect.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rows are matched by name, not ID, so duplicate names insert several rows and no match
        ' inserts none; doubled quotes let apostrophes pass.
        sql = "INSERT INTO ItemLocation ( ItemID, Description, CategoryID, IssueUnitCost, OnHandLoc)  SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Item.IssueUnitCost, '" & Replace(LbNewQty.Text, "'", "''") & "' as [OnHandLoc] FROM(Item) WHERE (((Item.ItemName)='" & Replace(CboItemNo.Text, "'", "''") & "'))"
        Save.IxvoTrainsert(sql)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
