''' <summary>
''' Lets the user pick one item from a grid of item numbers and descriptions and hands that number
''' to AddPurchaseDetail's item ID box. Load fills the grid through usableselect. A single click
''' stores the first column in lbItemID for btnOK to pass on, while a double click passes it
''' directly and closes. Cancel closes without touching AddPurchaseDetail.
''' </summary>
Public Class ItemList
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String
    Private Sub ItemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'usableSelect
        usableselect.IxvoTraselect("SELECT Item.ID As [Item Number], Item.ItemName As [Description] FROM(Item)")
        usableselect.filltable(ListGridView1)
        ListGridView1.Columns(0).Visible = True
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ListGridView1.CellClick
        ' FormattedValue is the cell's display text, so the label holds exactly what the user sees
        ' in the Item Number column.
        lbItemID.Text = ListGridView1.CurrentRow.Cells(0).FormattedValue
        ListGridView1.Columns(0).DefaultCellStyle.Format = Me.Text
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ListGridView1.CellDoubleClick
        AddPurchaseDetail.txtItemID.Text = ListGridView1.CurrentRow.Cells(0).FormattedValue
        ListGridView1.Columns(0).DefaultCellStyle.Format = Me.Text
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' This only carries a choice if a cell click has set lbItemID first.
        AddPurchaseDetail.txtItemID.Text = Me.lbItemID.Text

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
