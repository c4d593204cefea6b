''' <summary>
''' Lists the staff accounts; Insert and Change open UserAccount for a new or the picked account.
''' </summary>
Public Class ManageUser

    Private Sub ManageUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadAccounts()
    End Sub

    ''' <summary>
    ''' Column 4, the password, is kept hidden for Change.
    ''' </summary>
    Public Sub LoadAccounts()
        IxvoTraselect("SELECT ID, Username as [User Name], FullName as [Full Name], AccessLevel as [Access Level], Password FROM tbluseraccounts")
        filltable(UserGridView)
        UserGridView.Columns(4).Visible = False
        lbID.Text = ""
    End Sub

    Private Sub UserGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserGridView.CellClick
        lbID.Text = UserGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        lbID.Text = ""
        UserAccount.txtUsername.Text = ""
        UserAccount.txtPassword.Text = ""
        UserAccount.txtFullName.Text = ""
        UserAccount.ShowDialog()
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        If lbID.Text = "" Then
            MsgBox("Select to Change")
        Else
            UserAccount.txtUsername.Text = UserGridView.CurrentRow.Cells(1).Value.ToString
            UserAccount.txtFullName.Text = UserGridView.CurrentRow.Cells(2).Value.ToString
            UserAccount.CboAccessLevel.Text = UserGridView.CurrentRow.Cells(3).Value.ToString
            UserAccount.txtPassword.Text = UserGridView.CurrentRow.Cells(4).Value.ToString
            UserAccount.ShowDialog()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
