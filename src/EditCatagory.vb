' Edits one subcategory record: loading reads the row whose ID is in the Categories form's ID box
' into the text boxes, then labels three location check boxes from the Location table and checks
' the one matching the stored location. The check boxes write a fixed location name into txtLoc,
' and OK saves the text boxes back by the original ID. The shared connection con is opened and
' closed around command setup, and each Fill runs on the closed connection, which the adapter
' opens and closes itself. After saving, the Categories grid is refilled before this form closes.
Imports System.Data.OleDb

Public Class EditCatagory
    Dim cmd As New OleDbCommand
    Dim cmd1 As New OleDbCommand
    Dim cmd2 As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim da1 As New OleDbDataAdapter
    Dim da2 As New OleDbDataAdapter
    Dim sql, sql1, sql2 As String

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Doubling each single quote keeps typed quotes inside the SQL literals, so O'Neil becomes
        ' 'O''Neil'. The WHERE clause uses the ID still shown on the Categories form, so the
        ' record's own ID can be changed here.
        Save.IxvoTraupdate("UPDATE subcategory SET id='" & txtID.Text.Replace("'", "''") & "', " & _
                "categname= '" & txtCategName.Text.Replace("'", "''") & "', " & _
                "Location = '" & txtLoc.Text.Replace("'", "''") & "' WHERE id='" & Categories.txtCatID.Text.Replace("'", "''") & "'")
        ' Reloading and refilling the grid lets the Categories form show the saved values once
        ' this form closes.
        usableselect.IxvoTraselect("SELECT id, id as [Category], categname as [Description] FROM subcategory")
        usableselect.filltable(Categories.CatGridView)
        Me.Close()

    End Sub
    ''' <summary>
    ''' Runs a select on subcategory through usableselect; nothing here fills a control from it.
    ''' </summary>
    Sub displaymember()
        usableselect.IxvoTraselect("Select id,categname, index, roll From subcategory")
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so any change to this box, including
    ''' one made in code, sets txtLoc to this text.
    ''' </summary>
    Private Sub ChkRest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkRest.CheckedChanged


        txtLoc.Text = "Restaurant"


    End Sub

    Private Sub ChkBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBar.CheckedChanged
        txtLoc.Text = "Bar"

    End Sub

    Private Sub ChkGift_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGift.CheckedChanged

        txtLoc.Text = "Gift Shop"

    End Sub

    Private Sub EditCatagory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OleDb binds parameters by position, not by name, so the single value added below fills
        ' this one "?".
        sql = "SELECT ID, CategName, Location FROM SubCategory WHERE ID=?"

        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID", Categories.txtCatID.Text)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()

        da.Dispose()
        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)

            ' With no matching row the text boxes stay unchanged.
            If dt.Rows.Count > 0 Then


                txtID.Text = dt.Rows(0)(0)
                txtCategName.Text = dt.Rows(0)(1)
                txtLoc.Text = dt.Rows(0)(2)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ' These branches run only when a box is already checked as loading begins; each one clears
        ' the other two boxes, and every cleared box that was checked rewrites txtLoc through its
        ' handler.
        If ChkRest.Checked = True Then

            sql1 = "SELECT Name FROM Location"

            Try
                con.Open()
                With cmd1
                    .Connection = con
                    .CommandText = sql1
                End With
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            con.Close()
            da1.Dispose()
            da1.SelectCommand = cmd1
            Dim dt As New DataTable
            da1.Fill(dt)
            ChkRest.Text = dt.Rows(0)(0)
            ChkBar.Checked = False
            ChkGift.Checked = False

        ElseIf ChkBar.Checked = True Then

            sql1 = "SELECT Name FROM Location"

            Try
                con.Open()
                With cmd1
                    .Connection = con
                    .CommandText = sql1
                End With
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            con.Close()
            da1.Dispose()
            da1.SelectCommand = cmd1
            Dim dt As New DataTable
            da.Fill(dt)
            ChkBar.Checked = dt.Rows(1)(0)
            ChkRest.Checked = False
            ChkGift.Checked = False

        ElseIf ChkGift.Checked = True Then

            sql1 = "SELECT Name FROM Location"


            Try
                con.Open()
                With cmd1
                    .Connection = con
                    .CommandText = sql1
                End With
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            con.Close()
            da1.Dispose()
            da.SelectCommand = cmd1
            Dim dt As New DataTable
            da1.Fill(dt)

            ChkGift.Checked = dt.Rows(2)(0)
            ChkRest.Checked = False
            ChkBar.Checked = False


        End If

        ' The first three Location names label the Restaurant, Bar and Gift boxes in the order the
        ' query returns them.
        sql2 = "SELECT Name FROM Location"

        Try
            con.Open()
            With cmd2
                .Connection = con
                .CommandText = sql2
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()

        da2.Dispose()
        Try
            Dim dt As New DataTable
            da2.SelectCommand = cmd2
            da2.Fill(dt)

            If dt.Rows.Count > 0 Then


                ChkRest.Text = dt.Rows(0)(0)
                ' The nested counts skip missing rows, so with only two location names the Gift
                ' box keeps its existing label.
                If dt.Rows.Count > 1 Then
                    ChkBar.Text = dt.Rows(1)(0)
                    If dt.Rows.Count > 2 Then
                        ChkGift.Text = dt.Rows(2)(0)
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        End Try
        ' A box is checked only when its label equals the loaded location exactly. Checking it
        ' fires its handler, which replaces txtLoc with that box's fixed name, so a label such as
        ' "Bar " would be saved as "Bar".
        If ChkRest.Text = txtLoc.Text Then
            ChkRest.Checked = True
        End If
        If ChkBar.Text = txtLoc.Text Then
            ChkBar.Checked = True
        End If
        If ChkGift.Text = txtLoc.Text Then
            ChkGift.Checked = True
        End If

    End Sub
End Class
