''' <summary>
''' On load, fills CboItemNo with each Item's name, keyed by ID. Button1 adds an ItemLocation row
''' copied from the Item whose name equals the combo text, putting LbNewQty's text in OnStoreLoc
''' instead of OnHandLoc. The insert SQL is passed to Save.IxvoTrainsert, and both buttons close the
''' form.
''' </summary>
Public Class InvStoreRm
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String

    ''' <summary>
    ''' Despite its name, this handler runs on this form's own Load event.
    ''' </summary>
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


        myConnect.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Matching is by ItemName, so every Item sharing that name gets its own row; the quantity
        ' is stored as a quoted text literal.
        sql = "INSERT INTO ItemLocation ( ItemID, Description, CategoryID, IssueUnitCost, OnStoreLoc)  SELECT Item.ID, Item.ItemName, Item.SubCategoryID, Item.IssueUnitCost, '" & Replace(LbNewQty.Text, "'", "''") & "' as [OnStoreLoc] FROM(Item) WHERE (((Item.ItemName)='" & Replace(CboItemNo.Text, "'", "''") & "'))"
        Save.IxvoTrainsert(sql)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
