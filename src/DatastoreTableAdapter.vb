Imports System.Data.OleDb

''' <summary>
''' What the typed data sets' TableAdapters share: the connection from My.Settings and a Fill that
''' runs the adapter's query into its table.
''' </summary>
Public MustInherit Class DatastoreTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    Protected Function FillFrom(ByVal dataTable As DataTable, ByVal sql As String) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Using da As New OleDbDataAdapter(sql, New OleDbConnection(My.MySettings.Default.DatastoreConnectionString))
            Return da.Fill(dataTable)
        End Using
    End Function
End Class
