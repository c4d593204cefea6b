''' <summary>
''' The outlets this terminal serves, one a label, from the Location table; SelectLocation narrows
''' them to the one picked.
''' </summary>
Public Class DisplayLocation

    Private Sub DisplayLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim labels() As Label = {lbLoc1, lbLoc2, lbLoc3, lbLoc4, lbLoc5, lbLoc6, lbLoc7, lbLoc8}
        IxvoTraselect("SELECT Name FROM Location")
        Dim dt As DataTable = filltable()
        For i As Integer = 0 To Math.Min(dt.Rows.Count, labels.Length) - 1
            labels(i).Text = dt.Rows(i)(0).ToString
        Next
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        SelectLocation.ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
