''' <summary>
''' Looks up a user with a parameterised query and turns the first matching row's access level into
''' enabled menus and buttons on the main forms. IxvoTrafindthis must run first: it only loads SQL
''' and positional values into the module-level cmd, opening and closing the shared con. checkresult
''' then fills a table through da, applies the role, hides User and ends by opening DisplayLocation
''' modally.
''' </summary>
Module IxvoTrasqlstatements
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Nothing executes here; checkresult's Fill later runs the prepared cmd.
    ''' </summary>
    Public Sub IxvoTrafindthis(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim ex As Exception
        Try
            ' If con is already open this throws, the message appears and cmd keeps the previous
            ' call's settings.
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
                .Parameters.Clear()
                For Each value As Object In values
                    ' OLE DB binds by position, so values must follow the order of the "?" marks
                    ' in sql.
                    .Parameters.AddWithValue("?", value)
                Next

            End With
        Catch ex
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' Runs either way; Fill later opens and closes a closed connection itself.
        con.Close()
        da.Dispose()
    End Sub



    Public Sub checkresult()
        Dim dt As New DataTable
        Try
            da.SelectCommand = cmd
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                Dim val As String
                Dim val1 As String
                ' Only the first row counts; a DBNull in column 4 fails the conversion and is
                ' reported by the catch.
                val = dt.Rows(0).Item(4)
                val1 = dt.Rows(0).Item(1)

                If val = "Administrator" Then
                    MsgBox("Welcome you log on as Administrator")

                    ' The body ignores ctrl and repeats once per toolstrip item, so an empty
                    ' ToolStrip1 leaves the buttons and menus untouched.
                    For Each ctrl As ToolStripItem In IxvoTraPOS.ToolStrip1.Items
                        IxvoTraPOS.ToolStripButton5.Text = "Log out"
                        IxvoTraPOS.MenuStrip1.Enabled = True
                        IxvoTraPOS.ToolStripButton1.Enabled = True
                        IxvoTraPOS.ToolStripButton2.Enabled = True
                        IxvoTraPOS.ToolStripButton3.Enabled = True
                        IxvoTraPOS.ToolStripButton6.Enabled = True
                        CurrentUser()
                        IxvoTraPOS.Refresh()
                        User.txtAccessLevel.Text = val

                    Next
                ElseIf val = "Manager" Then
                    MsgBox("Welcome you log on as " & val)

                    For Each ctrl As ToolStripItem In IxvoTraPOS.ToolStrip1.Items
                        IxvoTraPOS.ToolStripButton5.Text = "Log out"
                        IxvoTraPOS.MaintenanceToolStripMenuItem.Enabled = False
                        IxvoTraPOS.EndOfDayToolStripMenuItem.Enabled = False
                        IxvoTraPOS.ReportsToolStripMenuItem.Enabled = False
                        IxvoTraPOS.ToolStripButton1.Enabled = True
                        IxvoTraPOS.ToolStripButton2.Enabled = True
                        IxvoTraPOS.ToolStripButton3.Enabled = True
                        IxvoTraPOS.ToolStripButton6.Enabled = True
                        CurrentUser()
                        IxvoTraPOS.Refresh()
                        User.txtAccessLevel.Text = val

                    Next
                ElseIf val = "User" Then
                    MsgBox("Welcome you log on as " & val)

                    For Each ctrl As ToolStripItem In IxvoTraPOS.ToolStrip1.Items
                        IxvoTraPOS.ToolStripButton5.Text = "Log out"
                        IxvoTraPOS.MaintenanceToolStripMenuItem.Enabled = False
                        IxvoTraPOS.EndOfDayToolStripMenuItem.Enabled = False
                        IxvoTraPOS.ReportsToolStripMenuItem.Enabled = False
                        IxvoTraPOS.ToolStripButton1.Enabled = True
                        IxvoTraPOS.ToolStripButton2.Enabled = True
                        ' Unlike Manager, this role keeps ToolStripButton3 disabled.
                        IxvoTraPOS.ToolStripButton3.Enabled = False
                        IxvoTraPOS.ToolStripButton6.Enabled = True
                        CurrentUser()
                        IxvoTraPOS.Refresh()
                        User.txtAccessLevel.Text = val


                    Next
                    IxvoTrasqlstatements.visble()


                ElseIf val = "Encoder" Then
                    MsgBox("Welcome you log on as " & val)


                    ' Only buttons placed directly on POS are shown; ones inside containers are
                    ' not reached.
                    For Each ctrls As Control In POS.Controls
                        If ctrls.GetType Is GetType(Button) Then
                            ctrls.Show()
                        End If
                    Next
                    IxvoTrasqlstatements.visble()

                End If
            Else
                MsgBox("Contact administrator to registered!")
                IxvoTraPOS.Text = "Guest"

            End If
            ' Also reached when the role matches none of the four names; an exception skips it.
            User.Hide()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ' Outside the Try, so the dialog opens after success, no match or error.
        DisplayLocation.ShowDialog()

    End Sub

    Public Sub logintrue()


    End Sub

    Public Sub visble()
    End Sub

    Public Sub CurrentUser()
        Dim userField As Object

        userField = User.txtUsername

    End Sub


End Module
