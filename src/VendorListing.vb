' Lists every vendor in a grid and opens the AddVendorInfo dialog either blank for a new entry or
' pre-filled for the selected vendor. The label lbVendorID holds the chosen vendor ID as text: a
' single cell click sets it, and the change button reads it later. The double-click handler and
' the change button run the same lookup. Both reuse the shared cmd and da fields, then copy the
' row into the dialog's text boxes before showing it modally.
Imports System.Data.OleDb

Public Class VendorListing
    Dim cmd As New OleDbCommand
    Dim cmd1 As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim da1 As New OleDbDataAdapter
    Dim sql As String
    Dim sql1 As String
    Private Sub VendorListing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Access's & operator joins the five address fields with spaces into a single Contact
        ' column, so the grid columns come out as 0 ID, 1 Name, 2 Contact and 3 Phone.
        Call IxvoTraselect("SELECT ID, BusinessName As Name, [Address1] &' '& [Address2] & ' ' & [City] & ' ' & [State] & ' ' & [PostCode] As Contact, Phone FROM Vendor")
        Call filltable(VendorGridView)
        ' Only columns 1 to 3 are sized, so the ID column keeps its default width.
        VendorGridView.Columns(1).Width = 120
        VendorGridView.Columns(2).Width = 200
        VendorGridView.Columns(3).Width = 120
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog is not cleared first, so it shows whatever its text boxes still hold from the
        ' last time it was used.
        AddVendorInfo.ShowDialog()
    End Sub

    Private Sub VendorGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorGridView.CellClick
        ' Cells(0) is the ID because ID is the first column in the load query.
        lbVendorID.Text = VendorGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' Val("Label1") evaluates to 0, so a later change lookup would query ID=0.
        lbVendorID.Text = "Label1"
        AddVendorInfo.Text = "Add Vendor Information"
        AddVendorInfo.txtName.Text = ""
        AddVendorInfo.txtAdderss1.Text = ""
        AddVendorInfo.txtAddress2.Text = ""
        AddVendorInfo.txtCity.Text = ""
        AddVendorInfo.txtState.Text = ""
        AddVendorInfo.txtZip.Text = ""
        AddVendorInfo.txtPhone.Text = ""
        AddVendorInfo.txtMobile.Text = ""
        AddVendorInfo.txtEmail.Text = ""
        AddVendorInfo.txtReference.Text = ""
        AddVendorInfo.txtNotes.Text = ""
        AddVendorInfo.ShowDialog()

    End Sub

    Private Sub VendorGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorGridView.CellDoubleClick
        lbVendorID.Text = VendorGridView.CurrentRow.Cells(0).Value.ToString
        AddVendorInfo.Text = "Change Vendor Information"
        ' Val turns the label text into a number, for example "12" becomes 12 and non-numeric text
        ' becomes 0. The 11 columns come back in this order and are read by index 0 to 10 below,
        ' so Email, Notes, Reference and Mobile must stay in these positions.
        sql = "SELECT BusinessName, Address1, Address2, City, State, PostCode, Phone, Email, Notes, Reference, Mobile FROM Vendor WHERE ID=" & Val(lbVendorID.Text)
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' The connection is closed again here, and da.Fill opens and closes a closed connection on
        ' its own.
        con.Close()
        da.Dispose()
        Dim dt6 As DataTable
        Try
            dt6 = New DataTable
            da.SelectCommand = cmd
            da.Fill(dt6)
            ' If no vendor has that ID, Rows(0) throws, the message box appears, and the dialog
            ' still opens with the text boxes unchanged.
            AddVendorInfo.txtName.Text = dt6.Rows(0).Item(0).ToString
            AddVendorInfo.txtAdderss1.Text = dt6.Rows(0).Item(1).ToString
            AddVendorInfo.txtAddress2.Text = dt6.Rows(0).Item(2).ToString
            AddVendorInfo.txtCity.Text = dt6.Rows(0).Item(3).ToString
            AddVendorInfo.txtState.Text = dt6.Rows(0).Item(4).ToString
            AddVendorInfo.txtZip.Text = dt6.Rows(0).Item(5).ToString
            AddVendorInfo.txtPhone.Text = dt6.Rows(0).Item(6).ToString
            AddVendorInfo.txtEmail.Text = dt6.Rows(0).Item(7).ToString
            AddVendorInfo.txtNotes.Text = dt6.Rows(0).Item(8).ToString
            AddVendorInfo.txtReference.Text = dt6.Rows(0).Item(9).ToString
            AddVendorInfo.txtMobile.Text = dt6.Rows(0).Item(10).ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' ShowDialog blocks until the user closes the dialog.
        AddVendorInfo.ShowDialog()
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        ' Does the same lookup as the double-click handler, but it uses the ID left in lbVendorID
        ' by the last cell click instead of reading the current row.
        AddVendorInfo.Text = "Change Vendor Information"
        sql = "SELECT BusinessName, Address1, Address2, City, State, PostCode, Phone, Email, Notes, Reference, Mobile FROM Vendor WHERE ID=" & Val(lbVendorID.Text)
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()
        Dim dt6 As DataTable
        Try
            dt6 = New DataTable
            da.SelectCommand = cmd
            da.Fill(dt6)
            AddVendorInfo.txtName.Text = dt6.Rows(0).Item(0).ToString
            AddVendorInfo.txtAdderss1.Text = dt6.Rows(0).Item(1).ToString
            AddVendorInfo.txtAddress2.Text = dt6.Rows(0).Item(2).ToString
            AddVendorInfo.txtCity.Text = dt6.Rows(0).Item(3).ToString
            AddVendorInfo.txtState.Text = dt6.Rows(0).Item(4).ToString
            AddVendorInfo.txtZip.Text = dt6.Rows(0).Item(5).ToString
            AddVendorInfo.txtPhone.Text = dt6.Rows(0).Item(6).ToString
            AddVendorInfo.txtEmail.Text = dt6.Rows(0).Item(7).ToString
            AddVendorInfo.txtNotes.Text = dt6.Rows(0).Item(8).ToString
            AddVendorInfo.txtReference.Text = dt6.Rows(0).Item(9).ToString
            AddVendorInfo.txtMobile.Text = dt6.Rows(0).Item(10).ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        AddVendorInfo.ShowDialog()
    End Sub
End Class
