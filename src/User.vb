''' <summary>
''' The sign-in form, shown inside IxvoTraPOS. checkresult reads the user name from column 1 and
''' the role from column 4 of the matching account row, and puts the role in txtAccessLevel.
''' </summary>
Public Class User

    Private Sub btnSignIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSignIn.Click
        IxvoTrafindthis("SELECT ID, Username, Password, FullName, AccessLevel FROM tbluseraccounts WHERE Username=? AND Password=?", txtUsername.Text, txtPassword.Text)
        checkresult()
        txtPassword.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub
End Class
