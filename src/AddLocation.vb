''' <summary>
''' Adds a Location row, or changes the one whose ID ItemLocation put in txtLocation.
''' </summary>
Public Class AddLocation

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtLocation.Text = "" Then
            IxvoTrainsert("INSERT INTO Location (Name) VALUES (?)", txtDescrption.Text)
        Else
            IxvoTraupdate("UPDATE Location SET Name=? WHERE ID=?", txtDescrption.Text, Val(txtLocation.Text))
        End If
        ItemLocation.LoadLocations()
        btnCancel.PerformClick()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        txtLocation.Text = ""
        txtDescrption.Text = ""
        Me.Close()
    End Sub
End Class
