' Closes itself when Button1 is clicked, and its load handler runs but does no setup, so the
' window opens exactly as designed.
Imports System.Data.OleDb

Public Class EndDay

    Private cmd As New OleDbCommand
    Private da As New OleDbDataAdapter

    Private sql As String

    Public Sub EndDay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
