''' <summary>
''' Lists the sub-categories; Insert opens AddingaCatagory and Change opens EditCatagory for the
''' picked one, whose id stays in txtCatID. Both reload CatGridView before they close.
''' </summary>
Public Class Categories

    Private Sub Categories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        usableselect.IxvoTraselect("SELECT id, id as [Category], categname as [Description] FROM subcategory")
        usableselect.filltable(CatGridView)
    End Sub

    Private Sub CatGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CatGridView.CellClick
        txtCatID.Text = CatGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        AddingaCatagory.ShowDialog()
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        If txtCatID.Text = "" Then
            MsgBox("Select to Change")
        Else
            ' A fresh EditCatagory each time, so its Load reads the picked sub-category.
            EditCatagory.ShowDialog()
            EditCatagory.Dispose()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
