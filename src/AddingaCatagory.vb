' Form that adds one subcategory row from the ID, description and location boxes, then reloads the
' subcategory list into the Categories grid and closes. The three location checkboxes write fixed
' names into the location box, and on load their captions are taken from the first three Name
' values of the Location table. The cmd and da fields are shared by every query in the load
' handler.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class AddingaCatagory
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim sql As String

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each apostrophe is doubled, so a value such as O'Neil stays inside its quoted SQL
        ' literal.
        Save.IxvoTrainsert("INSERT INTO subcategory(id, categname, Location) " & _
        " VALUES('" & Replace(txtID.Text, "'", "''") & "','" & Replace(txtCategName.Text, "'", "''") & "', '" & Replace(txtLoc.Text, "'", "''") & "')")

        ' id is selected twice, once under its own name and once as Category, and both columns
        ' reach the grid.
        usableselect.IxvoTraselect("SELECT id, id as [Category], categname as [Description] FROM subcategory")
        usableselect.filltable(Categories.CatGridView)
        Me.Close()
    End Sub
    Sub displaymember()
        usableselect.IxvoTraselect("Select id,categname, index, roll From subcategory")
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any change, checking or unchecking, overwrites txtLoc, so the last box toggled decides the
    ''' saved location.
    ''' </summary>
    Private Sub ChkRest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkRest.CheckedChanged
        txtLoc.Text = "Restaurant"
    End Sub

    Private Sub ChkBar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkBar.CheckedChanged
        txtLoc.Text = "Bar"
    End Sub

    Private Sub ChkGift_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkGift.CheckedChanged
        txtLoc.Text = "Gift Shop"
    End Sub

    ''' <summary>
    ''' All branches and the final block fill the same table, so rows from an earlier fill stay
    ''' ahead of later ones.
    ''' </summary>
    Private Sub AddingaCatagory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        If ChkRest.Checked = True Then
            sql = "SELECT Name FROM Location"
            Try
                con.Open() : cmd.Connection = con
                cmd.CommandText = sql
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            con.Close() : da.Dispose() : da.SelectCommand = cmd : da.Fill(dt)
            ChkRest.Text = dt.Rows(0).Item(0) : ChkBar.Checked = False : ChkGift.Checked = False
        ElseIf ChkBar.Checked = True Then
            sql = "SELECT Name FROM Location"
            da.SelectCommand = cmd : da.Fill(dt)
            ChkBar.Checked = dt.Rows(1).Item(0) : ChkRest.Checked = False : ChkGift.Checked = False
        ElseIf ChkGift.Checked = True Then
            sql = "SELECT Name FROM Location"
            Try
                con.Open() : cmd.Connection = con
                cmd.CommandText = sql
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            con.Close() : da.Dispose() : da.SelectCommand = cmd : da.Fill(dt)
            ChkGift.Checked = dt.Rows(2).Item(0) : ChkRest.Checked = False : ChkBar.Checked = False
        End If


        sql = "SELECT Name FROM Location"
        Try
            con.Open() : cmd.Connection = con
            cmd.CommandText = sql
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' Fill opens the closed connection for its query and closes it again.
        con.Close() : da.Dispose() : da.SelectCommand = cmd : da.Fill(dt)
        ' Each caption is set only if its row exists; with two locations, ChkGift keeps its
        ' existing caption.
        If dt.Rows.Count > 0 Then ChkRest.Text = dt.Rows(0).Item(0)
        If dt.Rows.Count > 1 Then ChkBar.Text = dt.Rows(1).Item(0)
        If dt.Rows.Count > 2 Then ChkGift.Text = dt.Rows(2).Item(0)
    End Sub

End Class
