Imports System.Data.OleDb

Module Save
    Dim cmd As New OleDbCommand

    ''' <summary>
    ''' Runs one statement on the shared connection; an error is shown and the connection is closed
    ''' either way.
    ''' </summary>
    Private Sub IxvoTraexecute(ByVal sql As String)
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
    End Sub

    Public Sub IxvoTrainsert(ByVal sql As String)
        IxvoTraexecute(sql)
    End Sub

    Public Sub IxvoTraupdate(ByVal sql As String)
        IxvoTraexecute(sql)
    End Sub

    Public Sub IxvoTradelete(ByVal sql As String)
        IxvoTraexecute(sql)
    End Sub

End Module
