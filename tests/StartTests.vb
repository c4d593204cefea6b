''' <summary>
''' The start, the trial, signing in by role, and the day end, driven through IxvoTraPOS.
''' </summary>
Public Class StartTests
    Inherits Harness

    Private Sub AddAccount(ByVal name As String, ByVal role As String)
        Execute("INSERT INTO tbluseraccounts (Username, Password, FullName, AccessLevel) VALUES ('" & name & "', 'pw', '" & name & "', '" & role & "')")
    End Sub

    Private Function SignIn(ByVal name As String, ByVal password As String) As QuataTia.IxvoTraPOS
        Dim main = Forms.IxvoTraPOS
        Forms.User.txtUsername.Text = name
        Forms.User.txtPassword.Text = password
        Click(Forms.User.btnSignIn)
        Return main
    End Function

    <Fact>
    Public Sub FirstStartCreatesTheFirstAccountThenCountsTheTrialDays()
        Within(GetType(QuataTia.UserAccount)) = Sub(f)
                                                    Forms.UserAccount.txtUsername.Text = "boss"
                                                    Forms.UserAccount.txtPassword.Text = "pw"
                                                    Forms.UserAccount.CboAccessLevel.Text = "Administrator"
                                                    Forms.UserAccount.btnSave.PerformClick()
                                                End Sub
        Dim main = Opened(Forms.IxvoTraPOS)
        Assert.Equal("IxvoTra - POS", main.Text)
        Assert.False(main.MenuStrip1.Enabled)
        Assert.Equal("Administrator", Query("SELECT AccessLevel FROM tbluseraccounts WHERE Username='boss'").Rows(0)(0))
        Assert.Equal(Today, CDate(Query("SELECT InstalledDate FROM SysApp").Rows(0)(0)))
        Assert.Empty(Said)

        main.Dispose()
        Forms.IxvoTraPOS = Nothing
        Opened(Forms.IxvoTraPOS)
        Assert.Equal({"You have 15 days left to use this program."}, Said)
        Assert.True(Forms.User.Visible)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialRefusedClosesTheProgram()
        AddAccount("boss", "Administrator")
        Execute("UPDATE SysApp SET InstalledDate = Date() - 16, ID = 1")
        Dim main = Forms.IxvoTraPOS
        Answering(Sub()
                      Try
                          main.Show()
                      Catch ex As ObjectDisposedException
                      End Try
                  End Sub, DialogResult.No)
        Assert.Contains("The trial period for IxvoTra has expired." & vbNewLine & "Would you like to register to continue using this program?", Said)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub TrialModeRefusesAKey()
        Dim trial = Opened(Forms.TrialMode)
        trial.UName.Text = "Someone"
        trial.SerNo.Text = "10405979"
        trial.LKey.Text = "ABCDE-FGHJK-LMNPR-STVWX-YZ012"
        Click(trial.Button2)
        Assert.Equal("Invalid Key.  Please try again!", trial.Stat.Text)
        Assert.Equal("False", Query("SELECT RegStatus FROM Settings").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AdministratorSignsInWithEverythingEnabled()
        AddAccount("boss", "Administrator")
        Opened(Forms.IxvoTraPOS)
        Said.Clear()
        Dim main = SignIn("boss", "pw")
        Assert.Equal({"Welcome you log on as Administrator", "Location Control Box"}, Said)
        Assert.True(main.MenuStrip1.Enabled)
        Assert.True(main.MaintenanceToolStripMenuItem.Enabled)
        Assert.True(main.ToolStripButton2.Enabled)
        Assert.Equal("Log out", main.ToolStripButton5.Text)
        Assert.Equal("Administrator", Forms.User.txtAccessLevel.Text)
        Assert.Equal("Restaurant", Forms.DisplayLocation.lbLoc1.Text)
    End Sub

    <Fact>
    Public Sub UserRoleLeavesMaintenanceEndOfDayAndReportsDisabled()
        AddAccount("clerk", "User")
        Opened(Forms.IxvoTraPOS)
        Dim main = SignIn("clerk", "pw")
        Assert.True(main.ToolStripButton1.Enabled)
        Assert.False(main.ToolStripButton3.Enabled)
        Assert.False(main.MaintenanceToolStripMenuItem.Enabled)
        Assert.False(main.EndOfDayToolStripMenuItem.Enabled)
        Assert.False(main.ReportsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyNameSignsNobodyIn()
        AddAccount("boss", "Administrator")
        Opened(Forms.IxvoTraPOS)
        Said.Clear()
        Dim main = SignIn("boss", "wrong")
        main.ToolStripButton5.PerformClick()
        SignIn("", "")
        Assert.Equal(2, Said.Where(Function(s) s = "Contact administrator to registered!").Count())
        Assert.False(main.MenuStrip1.Enabled)
        Assert.False(main.ToolStripButton1.Enabled)
    End Sub

    <Fact>
    Public Sub EndOfDayMovesTheDayToHistoryAndTheAuditDateOnADay()
        AddAccount("boss", "Administrator")
        Opened(Forms.IxvoTraPOS)
        SignIn("boss", "pw")
        Execute("INSERT INTO [Transaction] (ItemID, Description, Qty, Price, Amount, Status, ReceiptNo, AccCode) VALUES ('C1', 'Coke', 2, 1.5, 3, 'Sold', 1, 113)")
        Said.Clear()
        Answering(Sub() Forms.IxvoTraPOS.ToolStripButton3.PerformClick())
        Assert.Equal({"End of Day"}, Said)
        Assert.Equal(0, Query("SELECT ID FROM [Transaction]").Rows.Count)
        Dim moved = Query("SELECT Description, Amount, AccCode, DateAdded FROM TransHistory").Rows(0)
        Assert.Equal("Coke", moved(0))
        Assert.Equal(3D, CDec(moved(1)))
        Assert.Equal(Today, CDate(moved(3)).Date)
        Assert.Equal(Today.AddDays(1), CDate(Query("SELECT AuditDate FROM AuditedDate").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub EndOfDayWithAHeldOrderOpensTheHeldOrdersInstead()
        AddAccount("boss", "Administrator")
        Opened(Forms.IxvoTraPOS)
        SignIn("boss", "pw")
        Execute("INSERT INTO [Transaction] (ItemID, Description, Qty, Price, Amount, Status, TableNo) VALUES ('C1', 'Coke', 1, 1.5, 1.5, 'Hold', 4)")
        Said.Clear()
        Answering(Sub() Forms.IxvoTraPOS.ToolStripButton3.PerformClick())
        Assert.Equal({"Hold Item Tray"}, Said)
        Assert.Equal(1, Query("SELECT ID FROM [Transaction]").Rows.Count)
        Assert.Equal(0, Query("SELECT ID FROM TransHistory").Rows.Count)
        Assert.Equal(Today, CDate(Query("SELECT AuditDate FROM AuditedDate").Rows(0)(0)))
    End Sub
End Class
