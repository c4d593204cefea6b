''' <summary>
''' Maintains the Location table through a grid. LoadLocations fills LocGridView, and a cell click
''' records the row's ID in lbID. Delete and edit then act on that ID. Edit and insert open
''' AddLocation modally, and delete reloads the grid afterward.
''' </summary>
Public Class ItemLocation
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Val turns the label text into a number for the WHERE clause. The grid is reloaded next
        ' so the removed row disappears.
        Save.IxvoTradelete("DELETE *FROM Location WHERE ID=" & Val(Me.lbID.Text) & "")
        LoadLocations()
    End Sub

    Private Sub ItemLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadLocations()
    End Sub

    ''' <summary>
    ''' The grid shows ID then Name, as the click handlers below read them.
    ''' </summary>
    Public Sub LoadLocations()
        usableselect.IxvoTraselect("SELECT ID, Name FROM Location")
        usableselect.filltable(LocGridView)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        AddLocation.Text = "Change Location Information"
        ' Selects only the row whose ID was last stored in lbID by a grid click.
        usableselect.IxvoTraselect("SELECT ID, Name FROM Location WHERE ID=" & Val(Me.lbID.Text) & "")
        Try
            Dim dt As DataTable = usableselect.filltable()
            ' If no row matches, AddLocation's fields are left as they already were.
            If dt.Rows.Count > 0 Then
                ' Column 0 (ID) goes to txtLocation and column 1 (Name) goes to txtDescrption, the
                ' same mapping as the double-click handler.
                AddLocation.txtLocation.Text = dt.Rows(0)(0)
                AddLocation.txtDescrption.Text = dt.Rows(0)(1)
            End If
        Catch ex As Exception
            ' The error is only shown, and the dialog still opens afterward.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' ShowDialog blocks, so the dialog opens with the picked row's fields.
        AddLocation.ShowDialog()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        AddLocation.ShowDialog()
    End Sub

    Private Sub LocGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LocGridView.CellClick
        lbID.Text = LocGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub LocGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LocGridView.CellDoubleClick
        ' This only fills AddLocation's fields. The dialog opens when Edit or Insert is clicked.
        AddLocation.txtLocation.Text = LocGridView.CurrentRow.Cells(0).Value.ToString
        AddLocation.txtDescrption.Text = LocGridView.CurrentRow.Cells(1).Value.ToString
    End Sub
End Class
