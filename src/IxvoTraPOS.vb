' Main MDI window of the point-of-sale program. On load it reads the trial countdown, the
' registration flag, the window title, the user accounts and the audit date through the shared
' connection con. It then opens either the login form or the form for setting up a first account.
' Most queries reuse one of the command/adapter pairs held in fields: each block sets CommandText
' and then calls Fill, which opens and closes con itself. Menu and toolbar handlers mostly open
' other forms. End of day, reached from both a toolbar button and the menu, archives the
' Transaction table into TransHistory and moves the audit date forward by one day.
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

''' <summary>
''' The is the connectivity Form 
''' IxvoTraPOS connects to the database
''' </summary>
''' <remarks></remarks>
Public Class IxvoTraPOS
#Region "Variables Declarations"
    ''' <summary>
    ''' cmd, da and sqL are shared by the load, registration and end-of-day queries. Each use
    ''' overwrites CommandText, so a query's text must be set just before its Fill. A parameter
    ''' added by end of day stays on cmd until it is cleared.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' cmd1 and da1 serve the trial-day lookups at load and in Trial. cmd2, da2 and sql2 are used
    ''' only inside Trial.
    ''' </summary>
    Dim cmd1 As New OleDbCommand
    Dim cmd2 As New OleDbCommand
    Dim da As New OleDbDataAdapter()
    Dim da1 As New OleDbDataAdapter()
    Dim da2 As New OleDbDataAdapter()
    Dim sqL As String
    Dim sqL1 As String
    Dim sql2 As String

    Const TRIAL_PERIOD_DAYS As Integer = 30
#End Region

#Region "AppRegistered"
    ''' <summary>
    ''' Writes the flag with SaveSetting, the Visual Basic per-user registry settings, under section
    ''' "Trial Period" and key "Registered". AppRegistered reads a database column instead, so the
    ''' two are separate stores.
    ''' </summary>
    Private Sub AppSetRegistered(ByVal Registered As Boolean)
        Dim RegistryKey As Long
        SaveSetting(RegistryKey, "Trial Period", "Registered", Registered)
    End Sub
    ''' <summary>
    ''' Reads the registration flag from the first Settings row. Load consults it before applying
    ''' the trial countdown.
    ''' </summary>
    Private Function AppRegistered() As Boolean

        Dim blnRegistered As Boolean

        sqL = "SELECT RegStatus FROM Settings"

        Try
            ' Opening here only checks that the connection works while the command is configured.
            ' The connection is closed again right away because Fill opens and closes a closed
            ' connection on its own. Errors at this point are ignored, and Fill raises them below.
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sqL
            End With

        Catch ex As Exception

        End Try
        con.Close()
        da.Dispose()

        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                ' CBool converts the first column of the first row. With no rows, or when Fill
                ' fails, blnRegistered keeps its default of False, so the copy is treated as
                ' unregistered.
                blnRegistered = CBool(dt.Rows(0).Item(0))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        Return blnRegistered

    End Function
#End Region

#Region "Form Loads"
    Private Sub IxvoTraPOS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intReturn As Integer

        ''Start User identify
        StripUser.Text = ""

        ''Start Trial
        sqL1 = "SELECT InstalledDate, ([InstalledDate]+15)-Date() As DaysLeft FROM SysApp"


        ' Same probe-then-Fill pattern as AppRegistered, here using the trial pair cmd1/da1. Any
        ' error from opening the connection is silently dropped.
        Try
            con.Open()
            With cmd1
                .Connection = con
                .CommandText = sqL1
            End With

        Catch ex As Exception

        End Try
        con.Close()
        da1.Dispose()

        Try
            Dim dt1 As New DataTable
            da1.SelectCommand = cmd1
            da1.Fill(dt1)
            ' DaysLeft comes from Access date arithmetic in whole days. For example, an
            ' InstalledDate 10 days ago gives 15 - 10 = 5. Only the first SysApp row is read. With
            ' no row, Rows(0) throws and the empty Catch skips every trial check below.
            txtTrial.Text = (dt1.Rows(0).Item(1))

            ' Registered copies skip the countdown and both trial messages.
            If AppRegistered() = False Then

                intReturn = CInt(txtTrial.Text)

                ' Only a negative value counts as expired; zero still shows "0 days left". For
                ' example, an install 16 days ago gives 15 - 16 = -1, which brings up the expiry
                ' prompt.
                If intReturn < 0 Then
                    If MsgBox("The trial period for IxvoTra has expired." & vbNewLine & "Would you like to register to continue using this program?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        ' TrialMode opens modally, and loading continues after it closes, whatever
                        ' the user did there.
                        TrialMode.ShowDialog()

                    Else
                        ' Declining closes the login form and this main window, which ends the
                        ' session.
                        User.Close()
                        Close()

                    End If


                Else
                    ' IIf picks the singular wording only for exactly 1.
                    MsgBox("You have " & intReturn & " " & IIf(intReturn = 1, "day left", "days left") & " to use this program.", MsgBoxStyle.Information)
                End If

            End If

        Catch ex As Exception
        End Try
        ' When no days-left text reached txtTrial, both the installation date and the audit date
        ' are stamped with today. This starts the trial countdown and the audit calendar from
        ' today.
        If txtTrial.Text = "" Then
            Save.IxvoTraupdate("UPDATE SysApp SET SysApp.InstalledDate = Date() WHERE (((SysApp.ID)=1))")
            Save.IxvoTraupdate("UPDATE AuditedDate SET AuditedDate.AuditDate = Date() WHERE (((AuditedDate.ID)=4))")
        End If

        ' The sales, control-panel, end-of-day and calculator controls start disabled. This form
        ' itself never re-enables them.
        MenuStrip1.Enabled = False
        ToolStripButton1.Enabled = False
        ToolStripButton2.Enabled = False
        ToolStripButton3.Enabled = False
        ToolStripButton6.Enabled = False


        ''End Trial


        StripCurrentDate.Text = Today

        ''Start Form Title
        sqL = "SELECT * FROM Settings"

        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sqL
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()

        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)
            ' The window title is the first column of the first Settings row. A missing row or a
            ' failed Fill is reported in a message box.
            Me.Text = (dt.Rows(0).Item(0))

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ''Start user input
        sqL = "SELECT *FROM tbluseraccounts"

        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sqL
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()

        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)

            ' If any user account exists, the login form is shown as an MDI child of this window.
            ' With none, UserAccount runs modally so that a first account can be created.
            If dt.Rows.Count > 0 Then
                With Me.MdiParent
                    User.MdiParent = Me
                    User.Show()
                End With
            Else
                UserAccount.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        ''End user input

        ''AUDIT DATE COMPARISON
        sqL = "SELECT AuditDate FROM AuditedDate"

        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sqL
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()

        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                ' The audit date is shown from the first AuditedDate row. With no rows, the label
                ' keeps its earlier text.
                StripAuditDate.Text = (dt.Rows(0).Item(0))
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try


        ''CURRENT DATE
        If StripCurrentDate.Text <> StripAuditDate.Text Then
            ' Both labels hold date-to-string conversions, so equal dates produce equal text. End
            ' of day adds one day to AuditDate. For example, closing the day on the 5th sets the
            ' audit date to the 6th, which matches the next morning.
            MsgBox("Audit Date is different from current date make sure you do end of day before start a new day")
        End If

    End Sub
#End Region

#Region "Toolstrip"
    Private Sub PointOfSalesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointOfSalesToolStripMenuItem1.Click
        POS.Show()
    End Sub

    Private Sub StaffInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffInformationToolStripMenuItem.Click
        ManageUser.Show()
    End Sub

    Private Sub ItemAndInventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemAndInventoryToolStripMenuItem.Click
        ItemAndInventory.MdiParent = Me
        ItemAndInventory.Show()
    End Sub
    ''' <summary>
    ''' In a Dim that lists several names As New, each variable gets its own MenuItem instance, so
    ''' all three here are separate objects.
    ''' </summary>
    Public Sub SetMDIList()
        Dim ListOfWindowsItem, WindowsItem1, WindowsItem2 As New MenuItem
        WindowsItem1.MdiList = True
        WindowsItem2.MdiList = True
        ListOfWindowsItem.MdiList = True

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        POS.ShowDialog()
    End Sub

    ''' <summary>
    ''' Disables the trading controls and shows the login form again as an MDI child.
    ''' ToolStripButton6 is left in whatever state it was.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        MenuStrip1.Enabled = False
        ToolStripButton1.Enabled = False
        ToolStripButton2.Enabled = False
        ToolStripButton3.Enabled = False
        User.MdiParent = Me
        User.Show()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Calculator.MdiParent = Me
        Calculator.Show()
    End Sub

    Private Sub OpenCashDrawerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenCashDrawerToolStripMenuItem.Click
        ' Dim WriteBuffer(4) sets an upper bound of 4, so the buffer holds five bytes: 27 followed
        ' by the three pulse constants with a 0 between the first and second. All five are sent in
        ' a single write.
        Dim WriteBuffer(4) As Byte
        Const KICK_OUT_PULSE1 As Byte = 112
        Const KICK_OUT_PULSE2 As Byte = 25
        Const KICK_OUT_PULSE3 As Byte = 250

        WriteBuffer(0) = 27

        WriteBuffer(1) = KICK_OUT_PULSE1

        WriteBuffer(2) = 0


        WriteBuffer(3) = KICK_OUT_PULSE2


        WriteBuffer(4) = KICK_OUT_PULSE3


        ' Using closes and releases COM1 after the write, even if Write throws. OpenSerialPort
        ' throws if the port is missing or busy, and this handler catches nothing.
        Using drawerPort As System.IO.Ports.SerialPort = My.Computer.Ports.OpenSerialPort("COM1")
            drawerPort.BaudRate = 9600
            drawerPort.DataBits = 8
            drawerPort.Parity = System.IO.Ports.Parity.None
            drawerPort.StopBits = System.IO.Ports.StopBits.One
            drawerPort.Handshake = System.IO.Ports.Handshake.RequestToSend

            drawerPort.Write(WriteBuffer, 0, WriteBuffer.Length)
        End Using

    End Sub

    Private Sub SalesDetailByItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesDetailByItemToolStripMenuItem.Click

    End Sub

    Private Sub ConfigurationAndSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationAndSettingsToolStripMenuItem.Click
        ConfigurationSetting.Show()

    End Sub

    Private Sub ItemListingByCategoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemListingByCategoryToolStripMenuItem.Click
        ItemListingbyCategory.Show()
    End Sub

    Private Sub ItemListingByLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemListingByLocationToolStripMenuItem.Click
        ItemListingbyLocation.Show()
    End Sub

    Private Sub InventoryValueReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryValueReportToolStripMenuItem.Click
        InventoryValueReport.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Looks for Transaction rows whose Status equals txtHold.Text, which is bound to the
        ' single positional ? placeholder. OLE DB matches parameters by position, so the name
        ' "Status" only labels the value.
        sqL = "SELECT ID, Status FROM([Transaction])WHERE (((Status)=?))"

        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sqL
                .Parameters.Clear()
                .Parameters.AddWithValue("Status", txtHold.Text)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()

        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)

            ' Any held row blocks the day close. HoldItems opens and nothing is archived.
            If dt.Rows.Count > 0 Then
                HoldItems.ShowDialog()

            Else
                ' Archiving runs after EndDay closes, regardless of how it was closed.
                EndDay.ShowDialog()


                ' Every Transaction row is copied into TransHistory before the delete below, so
                ' the day's rows already sit in history when Transaction is emptied. These two
                ' statements must keep this order.
                Save.IxvoTrainsert("INSERT INTO TransHistory ( ItemID, CategoryID,  Description, TaxRateID, Barcode, Location, Qty, DiscountAmount, " & _
                                " Discount, Price, Amount, Status, TableNo, ServerName, PaymentID, " & _
                                " PaymentTypeID, UserID, DateAdded, AuditDate, Print, ReceiptNo, AccCode ) " & _
                                " SELECT Transaction.ItemID, Transaction.CategoryID, " & _
                                " Transaction.Description, Transaction.TaxRateID, Transaction.Barcode, " & _
                                " Transaction.Location, Transaction.Qty, Transaction.DiscountAmount, " & _
                                " Transaction.Discount, Transaction.Price, Transaction.Amount, " & _
                                " Transaction.Status, Transaction.TableNo, Transaction.ServerName, " & _
                                " Transaction.PaymentID, Transaction.PaymentTypeID, Transaction.UserID, " & _
                                " Transaction.DateAdded, Transaction.AuditDate, Transaction.Print, " & _
                                " Transaction.ReceiptNo, AccCode FROM([Transaction])")

                ' This clears the whole Transaction table, with no filter, so the next day starts
                ' empty.
                Save.IxvoTradelete("DELETE * FROM [Transaction]")


                ' Adding 1 to a date in Access moves it forward one day. This is what makes the
                ' audit date match the next day's startup check.
                Save.IxvoTraupdate("UPDATE AuditedDate SET AuditDate=AuditDate+1 WHERE (((AuditedDate.ID)=4))")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try


    End Sub

    Private Sub VendorInformationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendorInformationToolStripMenuItem.Click
        VendorListing.ShowDialog()
    End Sub

    Private Sub PhysicalInventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhysicalInventoryToolStripMenuItem.Click
        PhysicalInventory.ShowDialog()
    End Sub

    Private Sub PrintJournalByDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintJournalByDateToolStripMenuItem.Click
        PrintJournalbyDate.ShowDialog()
    End Sub

    Private Sub PrintCheckListingDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCheckListingDetailsToolStripMenuItem.Click
        CheckListDetail.ShowDialog()
    End Sub

    Private Sub PrintJournalByEmployeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintJournalByEmployeeToolStripMenuItem.Click
        PrintJournalbyEmployee.ShowDialog()
    End Sub

    Private Sub PrintCheckListingSumaaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCheckListingSumaaryToolStripMenuItem.Click
        CheckListingSummary.ShowDialog()
    End Sub

    ''' <summary>
    ''' The comparison is exact and case-sensitive under the default Option Compare Binary, so
    ''' "Administrator" is required. Any other access level gets no response.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If User.txtAccessLevel.Text = "Administrator" Then
            ControlPane.ShowDialog()
        End If
    End Sub

    Private Sub MoveItemsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveItemsToolStripMenuItem.Click
        MoveTrans.ShowDialog()
    End Sub

    Private Sub EndOfDayToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndOfDayToolStripMenuItem1.Click
        ' Repeats ToolStripButton3's end-of-day sequence step for step, so any change must be made
        ' in both handlers.
        sqL = "SELECT ID, Status FROM([Transaction])WHERE (((Status)=?))"

        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sqL
                .Parameters.Clear()
                .Parameters.AddWithValue("Status", txtHold.Text)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()

        Try
            Dim dt As New DataTable
            da.SelectCommand = cmd
            da.Fill(dt)

            ' A held transaction sends the user to HoldItems. The day is archived only when no row
            ' matches the hold status.
            If dt.Rows.Count > 0 Then
                HoldItems.ShowDialog()

            Else
                EndDay.ShowDialog()


                ' The copy into TransHistory must run before the delete so that no row is lost
                ' between them.
                Save.IxvoTrainsert("INSERT INTO TransHistory ( ItemID, CategoryID,  Description, TaxRateID, Barcode, Location, Qty, DiscountAmount, " & _
                                " Discount, Price, Amount, Status, TableNo, ServerName, PaymentID, " & _
                                " PaymentTypeID, UserID, DateAdded, AuditDate, Print, ReceiptNo, AccCode ) " & _
                                " SELECT Transaction.ItemID, Transaction.CategoryID, " & _
                                " Transaction.Description, Transaction.TaxRateID, Transaction.Barcode, " & _
                                " Transaction.Location, Transaction.Qty, Transaction.DiscountAmount, " & _
                                " Transaction.Discount, Transaction.Price, Transaction.Amount, " & _
                                " Transaction.Status, Transaction.TableNo, Transaction.ServerName, " & _
                                " Transaction.PaymentID, Transaction.PaymentTypeID, Transaction.UserID, " & _
                                " Transaction.DateAdded, Transaction.AuditDate, Transaction.Print, " & _
                                " Transaction.ReceiptNo, AccCode FROM([Transaction])")

                Save.IxvoTradelete("DELETE * FROM [Transaction]")


                ' Advances the audit date by one day, matching the toolbar version of end of day.
                Save.IxvoTraupdate("UPDATE AuditedDate SET AuditDate=AuditDate+1 WHERE (((AuditedDate.ID)=4))")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    Private Sub PrintDailyPostingReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDailyPostingReportToolStripMenuItem.Click
        DailyPostingReport.ShowDialog()
    End Sub

    Private Sub PrintDepositReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDepositReportToolStripMenuItem.Click
        DepositReport.ShowDialog()
    End Sub

    Private Sub InventoryAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryAdjustmentToolStripMenuItem.Click
        InventoryLocation.ShowDialog()
    End Sub

    Private Sub SlaesSummaryByAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlaesSummaryByAccountToolStripMenuItem.Click
        DateRangeReport.ShowDialog()
    End Sub

    Private Sub DayEndReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayEndReportToolStripMenuItem.Click
        DayEndCloseReport.ShowDialog()
    End Sub
#End Region

    Private Sub Trial()

        ' Trailday counts the days left until 32 days after InstalledDate. For example, an install
        ' 30 days ago gives 32 - 30 = 2.
        usableselect.IxvoTraselect("SELECT InstalledDate, ([InstalledDate]+32)-Date() As Trailday FROM SysApp")

        Try
            Dim dt1 As New DataTable

            If dt1.Rows.Count > 0 Then
                da1.SelectCommand = cmd1
                da1.Fill(dt1)
                If dt1.Rows(0).Item(1) < 1 Then
                    ' The third argument of MsgBox is the window title, so the day count appears
                    ' in the caption rather than in the text.
                    MsgBox("You have", MsgBoxStyle.Information, dt1.Rows(0).Item(1))

                    sql2 = "SELECT KeyCode FROM Settings"

                    Try
                        con.Open()
                        With cmd2
                            .Connection = con
                            .CommandText = sql2
                        End With
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                    End Try
                    con.Close()
                    da2.Dispose()

                    Try
                        Dim dt2 As New DataTable
                        da2.SelectCommand = cmd2
                        da2.Fill(dt2)
                        ' The KeyCode of the first Settings row is compared with 0, and TrialMode
                        ' opens modally only on a match.
                        If dt2.Rows(0).Item(0) = 0 Then
                            TrialMode.ShowDialog()
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                    End Try


                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub
    Private Sub IxvoTraPOS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub POSOutletIdentificationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POSOutletIdentificationToolStripMenuItem.Click
        ItemLocation.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' Help opens modally, blocking this window until it closes.
        Help.ShowDialog()
    End Sub
End Class
