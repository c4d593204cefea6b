''' <summary>
''' Saves the typed reason to tblWdReason as a new row or as an update of the row whose ID WdReason
''' shows, then refreshes WdReason's grid.
''' </summary>
Public Class AddWdReason

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A label still reading "Label1" means no ID was loaded, so this inserts; otherwise its
        ' text is the ID to update.
        If WdReason.lbID.Text = "Label1" Then
            IxvoTrainsert("INSERT INTO tblWdReason(Reason) VALUES('" & Replace(txtReason.Text, "'", "''") & "')")
        Else
            IxvoTraupdate("UPDATE tblWdReason SET Reason='" & Replace(txtReason.Text, "'", "''") & "' WHERE ID='" & Replace(WdReason.lbID.Text, "'", "''") & "'")
        End If
        IxvoTraselect("SELECT ID, Reason FROM tblWdReason as [Description]")
        filltable(WdReason.WdReGridView)
        Me.Close()
    End Sub
End Class
