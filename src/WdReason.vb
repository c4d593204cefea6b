''' <summary>
''' Lists the ID and Reason rows of tblWdReason in a grid and copies the chosen reason into
''' TransferDetails.txtAccDes before closing. The Select button first needs a cell click, which
''' stores the row's ID in lbID, while a double-click copies at once. Change and Insert open
''' AddWdReason as a modal dialog, and Change pre-fills it with the current reason.
''' </summary>
Public Class WdReason

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub WdReason_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IxvoTraselect("SELECT ID, Reason FROM tblWdReason")
        filltable(WdReGridView)
        ' Column 0 holds the ID and column 1 the Reason, matching the SELECT order.
        WdReGridView.Columns(0).Visible = True
        WdReGridView.Columns(0).Width = 40
        WdReGridView.Columns(1).Width = 150
    End Sub

    Private Sub WdReGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WdReGridView.CellClick
        lbID.Text = WdReGridView.CurrentRow().Cells(0).Value.ToString
    End Sub

    Private Sub WdReGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WdReGridView.CellDoubleClick
        TransferDetails.txtAccDes.Text = WdReGridView.CurrentRow().Cells(1).Value.ToString
        Me.Close()
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        AddWdReason.txtReason.Text = WdReGridView.CurrentRow().Cells(1).Value.ToString
        AddWdReason.ShowDialog()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' lbID keeps the text "Label1" until a cell click writes an ID into it, so this text means
        ' no row has been clicked yet.
        If lbID.Text = "Label1" Then
            MsgBox("Please select the Reason")
        Else
            TransferDetails.txtAccDes.Text = WdReGridView.CurrentRow().Cells(1).Value.ToString
            Me.Close()
        End If
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        AddWdReason.ShowDialog()
    End Sub
End Class
