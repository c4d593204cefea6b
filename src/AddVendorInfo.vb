''' <summary>
''' Saves a Vendor row: a new one while VendorListing's lbVendorID still reads "Label1", else the
''' picked one; VendorListing's grid is reloaded before it closes.
''' </summary>
Public Class AddVendorInfo

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If VendorListing.lbVendorID.Text = "Label1" Then
            IxvoTrainsert("INSERT INTO Vendor (BusinessName, Address1, Address2, City, State, PostCode, Phone, Mobile, Email, Reference, Notes) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                          txtName.Text, txtAdderss1.Text, txtAddress2.Text, txtCity.Text, txtState.Text, txtZip.Text, txtPhone.Text, txtMobile.Text, txtEmail.Text, txtReference.Text, txtNotes.Text)
        Else
            IxvoTraupdate("UPDATE Vendor SET BusinessName=?, Address1=?, Address2=?, City=?, State=?, PostCode=?, Phone=?, Mobile=?, Email=?, Reference=?, Notes=? WHERE ID=?", _
                          txtName.Text, txtAdderss1.Text, txtAddress2.Text, txtCity.Text, txtState.Text, txtZip.Text, txtPhone.Text, txtMobile.Text, txtEmail.Text, txtReference.Text, txtNotes.Text, Val(VendorListing.lbVendorID.Text))
        End If
        IxvoTraselect("SELECT ID, BusinessName As Name, [Address1] &' '& [Address2] & ' ' & [City] & ' ' & [State] & ' ' & [PostCode] As Contact, Phone FROM Vendor")
        filltable(VendorListing.VendorGridView)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
