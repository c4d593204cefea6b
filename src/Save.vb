Imports System.Data.OleDb

Module Save
    Dim cmd As New OleDbCommand

    ''' <summary>
    ''' Runs one statement on the shared connection, with the values of its ? placeholders in
    ''' order; an error is shown and the connection is closed either way.
    ''' </summary>
    Private Sub IxvoTraexecute(ByVal sql As String, ByVal values() As Object)
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
                .Parameters.Clear()
                For Each value As Object In values
                    .Parameters.AddWithValue("?", value)
                Next
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
    End Sub

    Public Sub IxvoTrainsert(ByVal sql As String, ByVal ParamArray values() As Object)
        IxvoTraexecute(sql, values)
    End Sub

    Public Sub IxvoTraupdate(ByVal sql As String, ByVal ParamArray values() As Object)
        IxvoTraexecute(sql, values)
    End Sub

    Public Sub IxvoTradelete(ByVal sql As String, ByVal ParamArray values() As Object)
        IxvoTraexecute(sql, values)
    End Sub

End Module
