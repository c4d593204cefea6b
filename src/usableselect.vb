Imports System.Data.OleDb

Module usableselect
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter

    ''' <summary>
    ''' Only sets the shared command's connection and text; filltable runs it.
    ''' </summary>
    Public Sub IxvoTraselect(ByVal sql As String, ByVal ParamArray values() As Object)
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
                .Parameters.Clear()
                For Each value As Object In values
                    .Parameters.AddWithValue("?", value)
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Fills a new table from the query IxvoTraselect set and binds it to the grid, whose columns
    ''' then follow the SELECT list.
    ''' </summary>
    Public Sub filltable(ByVal grid As DataGridView)
        grid.DataSource = filltable()
    End Sub

    ''' <summary>
    ''' The rows of the query IxvoTraselect set; an error is shown and leaves the table empty.
    ''' </summary>
    Public Function filltable() As DataTable
        Dim dt As New DataTable
        Try
            da.SelectCommand = cmd
            da.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        Return dt
    End Function

End Module
