''' <summary>
''' The Settings row that the window title and the receipt's header and footer are read from.
''' </summary>
Public Class ConfigurationSetting

    Private Sub ConfigurationSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IxvoTraselect("SELECT BusinessName, Address2, City, Phone, Email, Message FROM Settings")
        Dim dt As DataTable = filltable()
        If dt.Rows.Count > 0 Then
            txtBusinessName.Text = dt.Rows(0)(0).ToString
            txtAddress.Text = dt.Rows(0)(1).ToString
            txtCity.Text = dt.Rows(0)(2).ToString
            txtPhone.Text = dt.Rows(0)(3).ToString
            txtEmail.Text = dt.Rows(0)(4).ToString
            txtMessage.Text = dt.Rows(0)(5).ToString
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        IxvoTraupdate("UPDATE Settings SET BusinessName=?, Address2=?, City=?, Phone=?, Email=?, Message=?", txtBusinessName.Text, txtAddress.Text, txtCity.Text, txtPhone.Text, txtEmail.Text, txtMessage.Text)
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
