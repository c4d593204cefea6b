''' <summary>
''' Saves a staff account: a new one when ManageUser has no account picked (as at the first start),
''' else the picked one.
''' </summary>
Public Class UserAccount

    Private Sub UserAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CboAccessLevel.Items.AddRange(New Object() {"Administrator", "Manager", "User", "Encoder"})
        If CboAccessLevel.Text = "" Then CboAccessLevel.SelectedIndex = 0
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If ManageUser.lbID.Text = "" Then
            IxvoTrainsert("INSERT INTO tbluseraccounts (Username, Password, FullName, AccessLevel) VALUES (?, ?, ?, ?)", txtUsername.Text, txtPassword.Text, txtFullName.Text, CboAccessLevel.Text)
        Else
            IxvoTraupdate("UPDATE tbluseraccounts SET Username=?, Password=?, FullName=?, AccessLevel=? WHERE ID=?", txtUsername.Text, txtPassword.Text, txtFullName.Text, CboAccessLevel.Text, Val(ManageUser.lbID.Text))
        End If
        ManageUser.LoadAccounts()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
