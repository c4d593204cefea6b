''' <summary>
''' Windows form that acts as a menu for changing an item: its buttons open the quantity, price and
''' discount dialogs modally, and OK and Cancel both just close it. On load it reads the access
''' level from the User form's text box and turns off the price and discount buttons for plain
''' users.
''' </summary>
Public Class Modify

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnRemoved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoved.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnChangeqty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeqty.Click
        ' ShowDialog is modal, so this form waits until ChangeQty closes.
        ChangeQty.ShowDialog()
    End Sub

    Private Sub btnPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrice.Click
        ChangePrice.ShowDialog()
    End Sub

    Private Sub btnAppDict_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAppDict.Click
        ApplyDiscount.ShowDialog()
    End Sub

    Public Sub Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is an exact string match, so any other text leaves every button enabled.
        If User.txtAccessLevel.Text = "User" Then
            btnPrice.Enabled = False
            btnAppDict.Enabled = False
            btnHalfDict.Enabled = False
            btnFullDisct.Enabled = False
        End If
    End Sub

    Private Sub btnFullDisct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullDisct.Click

    End Sub
End Class
