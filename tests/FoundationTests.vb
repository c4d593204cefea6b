''' <summary>
''' Jobs of the forms that need only the build and the database.
''' </summary>
Public Class FoundationTests
    Inherits Harness

    <Fact>
    Public Sub TransferMovesTheNewPaymentsIntoTheBankWithTheBalance()
        Execute("INSERT INTO Payment (PaymentMethod, Amount, Status) VALUES ('Cash', 30, 'New')")
        Execute("INSERT INTO Payment (PaymentMethod, Amount, Status) VALUES ('Cash', 20, 'New')")
        Execute("INSERT INTO Payment (PaymentMethod, Amount, Status) VALUES ('Cash', 99, 'Transfer')")
        Dim form = Opened(Forms.TransferDetails)
        ClickCell(form.PayGridView, 0)
        Assert.Equal("CashTransfered", form.txtAccDes.Text)
        form.txtAccNo.Text = "001"
        form.txtBank.Text = "City Bank"
        Click(form.btnTransfer)

        Dim bank = Query("SELECT AccDescription, TransAmount, Status, Bank, DepositDate FROM tblBank")
        Assert.Equal(1, bank.Rows.Count)
        Assert.Equal(-50D, CDec(bank.Rows(0)("TransAmount")))
        Assert.Equal("City Bank", bank.Rows(0)("Bank"))
        Assert.Equal(Today, CDate(bank.Rows(0)("DepositDate")).Date)
        Assert.Equal("-50", form.lbBal.Text)
        Assert.Equal(0, Query("SELECT ID FROM Payment WHERE Status='New'").Rows.Count)
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub WithdrawalIsStoredNegativeAndLowersTheBalance()
        Execute("INSERT INTO tblBank (AccDescription, TransAmount, Status) VALUES ('CashTransfered', 80, 'Transfered')")
        Dim form = Opened(Forms.TransferDetails)
        Assert.Equal("80", form.lbBal.Text)
        form.txtAccDes.Text = "Petty cash"
        form.txtTrans.Text = "30"
        form.btnWithdrawal.Enabled = True
        Click(form.btnWithdrawal)
        Assert.Equal(-30D, CDec(Query("SELECT TransAmount FROM tblBank WHERE Status='Withdrawed'").Rows(0)(0)))
        Assert.Equal("50", form.lbBal.Text)
    End Sub

    <Fact>
    Public Sub StockIntoTheMainLocationIsHeldByItemLocation()
        Execute("INSERT INTO Item (ID, ItemName, SubCategoryID, IssueUnitCost, Price) VALUES ('C1', 'Coke', 'Drinks', 0.5, 2)")
        Dim form = Opened(Forms.InvMainLoc)
        ' Jet matches the typed name without regard to case.
        form.CboItemNo.Text = "coke"
        form.LbNewQty.Text = "12"
        Click(form.Button1)
        Dim stock = Query("SELECT ItemID, CategoryID, OnHandLoc, QtySold, OnStoreLoc FROM ItemLocation")
        Assert.Equal(1, stock.Rows.Count)
        Assert.Equal("C1", stock.Rows(0)("ItemID"))
        Assert.Equal(12L, CLng(stock.Rows(0)("OnHandLoc")))
        Assert.Equal(0L, CLng(stock.Rows(0)("QtySold")))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub StockForANameThatMatchesNoItemAddsNothing()
        Execute("INSERT INTO Item (ID, ItemName) VALUES ('C1', 'Coke')")
        Dim form = Opened(Forms.InvStoreRm)
        form.CboItemNo.Text = "Pepsi"
        form.LbNewQty.Text = "4"
        Click(form.Button1)
        Assert.Equal(0, Query("SELECT ID FROM ItemLocation").Rows.Count)
    End Sub

    <Fact>
    Public Sub WithdrawalReasonIsAddedAndChanged()
        Dim reasons = Opened(Forms.WdReason)
        Within(GetType(QuataTia.AddWdReason)) = Sub(f)
                                                    Forms.AddWdReason.txtReason.Text = "Office supplies"
                                                    Forms.AddWdReason.btnOK.PerformClick()
                                                End Sub
        Click(reasons.btnInsert)
        Assert.Equal(1, reasons.WdReGridView.Rows.Count)
        ClickCell(reasons.WdReGridView, 0)
        Within(GetType(QuataTia.AddWdReason)) = Sub(f)
                                                    Forms.AddWdReason.txtReason.Text = "Stationery"
                                                    Forms.AddWdReason.btnOK.PerformClick()
                                                End Sub
        Click(reasons.btnChange)
        Assert.Equal({"Stationery"}, Query("SELECT Reason FROM tblWdReason").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        Assert.Empty(Said)
    End Sub
End Class
