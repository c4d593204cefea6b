Imports System.IO

''' <summary>
''' The sales screen, from the first item to the printed receipt.
''' </summary>
Public Class SalesTests
    Inherits Harness

    Private Function OpenSales() As QuataTia.POS
        Execute("UPDATE Settings SET BusinessName='Corner Cafe', Address2='1 High St', City='Springfield', Phone='555', Email='cafe@example.org', Message='Thank you'")
        Execute("INSERT INTO subcategory (id, categname, Location) VALUES ('DR', 'Drinks', 'Restaurant')")
        Execute("INSERT INTO subcategory (id, categname, Location) VALUES ('BE', 'Beer', 'Bar')")
        Execute("INSERT INTO Item (ID, ItemName, SubCategoryID, LocationID, Price, AccCode) VALUES ('C1', 'Coke', 'DR', 1, 2.5, 113)")
        Execute("INSERT INTO Item (ID, ItemName, SubCategoryID, LocationID, Price, AccCode) VALUES ('F1', 'Fanta', 'DR', 1, 1.5, 113)")
        Forms.User.txtUsername.Text = "boss"
        Forms.User.txtAccessLevel.Text = "Administrator"
        Answering(Sub() Forms.DisplayLocation.ShowDialog())
        Dim pos = Opened(Forms.POS)
        Said.Clear()
        Return pos
    End Function

    Private Sub Press(ByVal pos As QuataTia.POS, ByVal caption As String)
        Click(pos.Controls.OfType(Of Button).First(Function(b) b.Visible AndAlso b.Text = caption))
    End Sub

    Private Function Lines(ByVal pos As QuataTia.POS) As String()
        Return pos.ItemGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value & " x" & r.Cells(1).Value & " = " & CDec(r.Cells(3).Value).ToString("0.00"))).ToArray()
    End Function

    Private Function RingUp() As QuataTia.POS
        Dim pos = OpenSales()
        Press(pos, "DR")
        Press(pos, "Coke")
        Press(pos, "Fanta")
        Return pos
    End Function

    <Fact>
    Public Sub SubCategoryThenItemsAddLinesAndTheSameItemRaisesItsQuantity()
        Dim pos = OpenSales()
        Assert.Equal("Restaurant", pos.txtLoc.Text)
        Assert.False(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "BE"))
        Press(pos, "DR")
        Press(pos, "Coke")
        Press(pos, "Fanta")
        Assert.Equal({"Coke x1 = 2.50", "Fanta x1 = 1.50"}, Lines(pos))
        Assert.Equal(4.0D, CDec(pos.txtSubTotal.Text))
        Press(pos, "Fanta")
        Assert.Equal({"Coke x1 = 2.50", "Fanta x2 = 3.00"}, Lines(pos))
        Assert.Equal(5.5D, CDec(pos.txtTotal.Text))
        Assert.Equal("boss", Query("SELECT DISTINCT UserID FROM [Transaction]").Rows(0)(0))

        Press(pos, "Menu Group")
        Assert.True(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "DR"))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub AnOutletButtonShowsThatOutletsSubCategories()
        Dim pos = OpenSales()
        Press(pos, "Bar")
        Assert.Equal("Bar", pos.txtLoc.Text)
        Assert.True(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "BE"))
        Assert.False(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "DR"))
    End Sub

    <Fact>
    Public Sub ScanningAnItemNumberAddsItsLine()
        Dim pos = OpenSales()
        Click(pos.Button32)
        pos.txtScan.Text = "F1"
        Click(pos.Button52)
        Assert.Equal({"Fanta x1 = 1.50"}, Lines(pos))
        Assert.Equal(1.5D, CDec(pos.txtSubTotal.Text))
    End Sub

    <Fact>
    Public Sub AnItemNameThatMatchesNothingAddsNoLineAndRaisesNothing()
        Dim pos = OpenSales()
        Press(pos, "DR")
        Execute("UPDATE Item SET ItemName='Cola' WHERE ID='C1'")
        Press(pos, "Coke")
        Assert.Empty(Lines(pos))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub RemoveTakesTheCurrentLineOutAndTheTotalsFollow()
        Dim pos = RingUp()
        ClickCell(pos.ItemGridView, 0, 1)
        Assert.Equal("Coke", pos.lbItem.Text)
        Click(pos.Button42)
        Assert.Equal({"Fanta x1 = 1.50"}, Lines(pos))
        Assert.Equal(1.5D, CDec(pos.txtSubTotal.Text))
        Assert.Equal("Void", Query("SELECT Status FROM [Transaction] WHERE ItemID='C1'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ModifyChangesTheLinesQuantityPriceAndDiscount()
        Dim pos = RingUp()
        ClickCell(pos.ItemGridView, 0, 1)
        Within(GetType(QuataTia.Modify)) = Sub(m)
                                               Within(GetType(QuataTia.ChangeQty)) = Sub(f)
                                                                                         Forms.ChangeQty.txtValue.Text = "4"
                                                                                         Forms.ChangeQty.btnOK.PerformClick()
                                                                                     End Sub
                                               Forms.Modify.btnChangeqty.PerformClick()
                                               Within(GetType(QuataTia.ChangePrice)) = Sub(f)
                                                                                           Forms.ChangePrice.txtValue.Text = "3"
                                                                                           Forms.ChangePrice.btnOK.PerformClick()
                                                                                       End Sub
                                               Forms.Modify.btnPrice.PerformClick()
                                               Within(GetType(QuataTia.ApplyDiscount)) = Sub(f)
                                                                                             Forms.ApplyDiscount.txtValue.Text = "10"
                                                                                             Forms.ApplyDiscount.btnOK.PerformClick()
                                                                                         End Sub
                                               Forms.Modify.btnAppDict.PerformClick()
                                               Forms.Modify.btnOK.PerformClick()
                                           End Sub
        Click(pos.Button43)
        Assert.Equal({"Coke x4 = 10.80", "Fanta x1 = 1.50"}, Lines(pos))
        Assert.Equal(12.3D, CDec(pos.txtSubTotal.Text))
        Assert.Equal(1.2D, CDec(Query("SELECT DiscountAmount FROM [Transaction] WHERE ItemID='C1'").Rows(0)(0)))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub TheUserRoleMayNotChangePriceOrDiscount()
        Dim pos = RingUp()
        Forms.User.txtAccessLevel.Text = "User"
        ClickCell(pos.ItemGridView, 0, 1)
        Dim locked As Boolean
        Within(GetType(QuataTia.Modify)) = Sub(m)
                                               locked = Not Forms.Modify.btnPrice.Enabled AndAlso Not Forms.Modify.btnAppDict.Enabled
                                               Forms.Modify.btnCancel.PerformClick()
                                           End Sub
        Click(pos.Button43)
        Assert.True(locked)
    End Sub

    <Fact>
    Public Sub HoldEmptiesTheScreenAndRecallBringsTheOrderBack()
        Dim pos = RingUp()
        pos.txtTableNo.Text = "4"
        Click(pos.Button48)
        Assert.Empty(Lines(pos))
        Assert.Equal(2, Query("SELECT ID FROM [Transaction] WHERE Status='Hold' AND TableNo=4").Rows.Count)

        Within(GetType(QuataTia.HoldItems)) = Sub(f)
                                                  Dim held = Forms.HoldItems
                                                  CellClick(held.HoldGridView, 0, 1)
                                                  held.Button1.PerformClick()
                                              End Sub
        Click(pos.Button48)
        Assert.Equal({"Coke x1 = 2.50", "Fanta x1 = 1.50"}, Lines(pos))
        Assert.Equal("4", pos.txtTableNo.Text)
        Assert.Equal(4.0D, CDec(pos.txtSubTotal.Text))
    End Sub

    <Fact>
    Public Sub PaymentLeavesTheLinesSoldANewPaymentAndAReceipt()
        Dim pos = RingUp()
        Click(pos.Button49)
        Assert.Empty(Lines(pos))
        Assert.Equal(2, Query("SELECT ID FROM [Transaction] WHERE Status='Sold' AND Print='Printed'").Rows.Count)
        Dim payment = Query("SELECT PaymentMethod, Amount, Status FROM Payment").Rows(0)
        Assert.Equal("Cash", payment(0))
        Assert.Equal(4D, CDec(payment(1)))
        Assert.Equal("New", payment(2))
        Dim receipt As String = File.ReadAllText(Path.Combine(Folder, ".prn"), Text.Encoding.GetEncoding(28591))
        Assert.Contains(ChrW(27) & "a1Corner Cafe" & vbLf, receipt)
        Assert.Contains("Coke  1     2.5", receipt)
        Assert.Contains("Fanta  1     1.5", receipt)
        Assert.Contains("Grand Total: 4" & vbLf, receipt)
        Assert.Contains("Thank you", receipt)

        Click(pos.Button49)
        Assert.Equal(1, Query("SELECT ID FROM Payment").Rows.Count)
        Assert.Empty(Said)
    End Sub
    <Fact>
    Public Sub MoreThan27CaptionsArePagedWithTheArrows()
        Dim pos = OpenSales()
        For i As Integer = 1 To 30
            Execute("INSERT INTO Item (ID, ItemName, SubCategoryID, Price) VALUES ('X" & i & "', 'Snack " & i.ToString("00") & "', 'DR', 1)")
        Next
        Press(pos, "DR")
        Assert.Equal("1", pos.lbPage.Text)
        Assert.Equal(27, pos.Controls.OfType(Of Button).Count(Function(b) b.Visible AndAlso b.Text.StartsWith("Snack") OrElse b.Visible AndAlso (b.Text = "Coke" OrElse b.Text = "Fanta")))
        Click(pos.Button72)
        Assert.Equal("2", pos.lbPage.Text)
        Assert.True(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "Snack 30"))
        Assert.False(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "Coke"))
        Click(pos.Button72)
        Assert.Equal("2", pos.lbPage.Text)
        Click(pos.Button46)
        Assert.Equal("1", pos.lbPage.Text)
        Press(pos, "Snack 01")
        Assert.Equal({"Snack 01 x1 = 1.00"}, Lines(pos))
    End Sub

    <Fact>
    Public Sub OtherModificationReopensAClosedCheck()
        Dim pos = RingUp()
        Click(pos.Button49)
        Within(GetType(QuataTia.ClosedCheck)) = Sub(f)
                                                    CellClick(Forms.ClosedCheck.HoldGridView, 0)
                                                    Forms.ClosedCheck.Button1.PerformClick()
                                                End Sub
        Click(pos.Button51)
        Assert.Equal({"Coke x1 = 2.50", "Fanta x1 = 1.50"}, Lines(pos))
        Assert.Equal(4D, CDec(pos.txtSubTotal.Text))
        Assert.Equal(2, Query("SELECT ID FROM [Transaction] WHERE Status='Order'").Rows.Count)
    End Sub
    <Fact>
    Public Sub PickingAnOutletLeavesOnlyItOnTheSalesScreen()
        Forms.User.txtUsername.Text = "boss"
        Within(GetType(QuataTia.DisplayLocation)) = Sub(f)
                                                        Within(GetType(QuataTia.SelectLocation)) = Sub(s)
                                                                                                       CellClick(Forms.SelectLocation.SLocGridView, 1, 1)
                                                                                                       Forms.SelectLocation.btnSelect.PerformClick()
                                                                                                   End Sub
                                                        Forms.DisplayLocation.btnSelect.PerformClick()
                                                    End Sub
        Answering(Sub() Forms.DisplayLocation.ShowDialog())
        Assert.Equal({"Bar", ""}, {Forms.DisplayLocation.lbLoc1.Text, Forms.DisplayLocation.lbLoc2.Text})
        Dim pos = Opened(Forms.POS)
        Assert.Equal("Bar", pos.txtLoc.Text)
        Assert.Equal({"Bar"}, {pos.Button41, pos.Button40, pos.Button39}.Where(Function(b) b.Visible).Select(Function(b) b.Text).ToArray())
    End Sub
    <Fact>
    Public Sub PrintReceiptDetailPrintsTheOpenOrderAndKeepsIt()
        Dim pos = RingUp()
        Click(pos.Button31)
        Dim receipt As String = File.ReadAllText(Path.Combine(Folder, ".prn"), Text.Encoding.GetEncoding(28591))
        Assert.Contains("Emp: boss  Chk:1 ", receipt)
        Assert.Contains("Fanta  1     1.5", receipt)
        Assert.Equal(2, Lines(pos).Length)
        Assert.Equal(0, Query("SELECT ID FROM Payment").Rows.Count)
    End Sub

    <Fact>
    Public Sub EndCurrentTransactionReadiesTheScreenForTheNextOrder()
        Dim pos = RingUp()
        pos.txtTableNo.Text = "4"
        Click(pos.Button68)
        Assert.Equal({"None", "", "1"}, {pos.txtReceiptNo.Text, pos.txtTableNo.Text, pos.lbPage.Text})
        Assert.True(pos.Controls.OfType(Of Button).Any(Function(b) b.Visible AndAlso b.Text = "DR"))
    End Sub

    <Fact>
    Public Sub LogOffIsRefusedWithAnOpenOrderAndElseReturnsToSignIn()
        Execute("INSERT INTO tbluseraccounts (Username, Password, AccessLevel) VALUES ('boss', 'pw', 'Administrator')")
        Opened(Forms.IxvoTraPOS)
        Forms.User.Hide()
        Dim pos = RingUp()
        Click(pos.Button50)
        Assert.Equal({"You cannot exit without end the order on the screen"}, Said)
        Assert.True(pos.Visible)
        Click(pos.Button49)
        Said.Clear()
        Click(pos.Button50)
        Assert.False(pos.Visible)
        Assert.True(Forms.User.Visible)
        Assert.False(Forms.IxvoTraPOS.MenuStrip1.Enabled)
    End Sub
End Class
