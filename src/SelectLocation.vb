''' <summary>
''' Lets the user pick one location: on load it lists Location IDs and names in SLocGridView, a
''' single click stores the name in the hidden lbSLoc label, and a double click or the Select button
''' writes the name into DisplayLocation's first label, blanks its other seven labels, hides
''' DisplayLocation and closes this picker.
''' </summary>
Public Class SelectLocation

    Private Sub SelectLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call IxvoTraselect("SELECT ID, Name FROM Location")
        Call filltable(SLocGridView)
        SLocGridView.Columns(0).Visible = True
        lbSLoc.Visible = False
    End Sub

    Private Sub SLocGridView_CellDoubleClick(ByVal Sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SLocGridView.CellDoubleClick
        ' Cells(1) is Name because the query selects ID then Name; only lbLoc1 keeps a value, so
        ' no earlier choice stays in the other labels.
        DisplayLocation.lbLoc1.Text = Convert.ToString(SLocGridView.CurrentRow.Cells(1).Value)
        DisplayLocation.lbLoc2.Text = ""
        DisplayLocation.lbLoc3.Text = ""
        DisplayLocation.lbLoc4.Text = ""
        DisplayLocation.lbLoc5.Text = ""
        DisplayLocation.lbLoc6.Text = ""
        DisplayLocation.lbLoc7.Text = ""
        DisplayLocation.lbLoc8.Text = ""
        DisplayLocation.Hide()
        Me.Close()
    End Sub

    Private Sub SLocGridView_CellClick(ByVal Sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SLocGridView.CellClick
        lbSLoc.Text = Convert.ToString(SLocGridView.CurrentRow.Cells(1).Value)
        lbSLoc.Visible = False
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Uses the name stored by the last CellClick rather than reading the current row.
        DisplayLocation.lbLoc1.Text = lbSLoc.Text
        DisplayLocation.lbLoc2.Text = ""
        DisplayLocation.lbLoc3.Text = ""
        DisplayLocation.lbLoc4.Text = ""
        DisplayLocation.lbLoc5.Text = ""
        DisplayLocation.lbLoc6.Text = ""
        DisplayLocation.lbLoc7.Text = ""
        DisplayLocation.lbLoc8.Text = ""
        DisplayLocation.Hide()
        Me.Close()
    End Sub

End Class
