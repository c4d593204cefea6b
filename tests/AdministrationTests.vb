''' <summary>
''' The administration jobs of the main window: staff, settings, outlets, calculator, control manager.
''' </summary>
Public Class AdministrationTests
    Inherits Harness

    <Fact>
    Public Sub StaffAccountsAreListedAddedAndChanged()
        Dim staff = Opened(Forms.ManageUser)
        Within(GetType(QuataTia.UserAccount)) = Sub(f)
                                                    Forms.UserAccount.txtUsername.Text = "ann"
                                                    Forms.UserAccount.txtPassword.Text = "pw"
                                                    Forms.UserAccount.CboAccessLevel.Text = "Manager"
                                                    Forms.UserAccount.btnSave.PerformClick()
                                                End Sub
        Click(staff.btnInsert)
        Assert.Equal("ann", staff.UserGridView.Rows(0).Cells(1).Value)
        Click(staff.btnChange)
        Assert.Equal({"Select to Change"}, Said)
        ClickCell(staff.UserGridView, 0)
        Within(GetType(QuataTia.UserAccount)) = Sub(f)
                                                    Forms.UserAccount.CboAccessLevel.Text = "Encoder"
                                                    Forms.UserAccount.btnSave.PerformClick()
                                                End Sub
        Click(staff.btnChange)
        Assert.Equal(1, staff.UserGridView.Rows.Count)
        Dim account = Query("SELECT Username, Password, AccessLevel FROM tbluseraccounts").Rows(0)
        Assert.Equal({"ann", "pw", "Encoder"}, account.ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub

    <Fact>
    Public Sub SettingsAreShownAndSavedForTheTitleAndReceipt()
        Dim settings = Opened(Forms.ConfigurationSetting)
        Assert.Equal("IxvoTra - POS", settings.txtBusinessName.Text)
        settings.txtBusinessName.Text = "Corner Cafe"
        settings.txtMessage.Text = "Come again"
        Click(settings.btnSave)
        Assert.Equal({"Corner Cafe", "Come again"}, Query("SELECT BusinessName, Message FROM Settings").Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub

    <Fact>
    Public Sub CalculatorAppliesEachOperatorInTurn()
        Dim calc = Opened(Forms.Calculator)
        For Each key As Button In {calc.btn1, calc.btn2, calc.btnAdd, calc.btn3, calc.btnPoint, calc.btn5, calc.btnMultiply, calc.btn2, calc.btnEquals}
            key.PerformClick()
        Next
        Assert.Equal("31", calc.txtDisplay.Text)
        calc.btnClear.PerformClick()
        Assert.Equal("0", calc.txtDisplay.Text)
    End Sub

    <Fact>
    Public Sub OutletsAreListedAddedChangedAndDeleted()
        Dim outlets = Opened(Forms.ItemLocation)
        Assert.Equal(3, outlets.LocGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Within(GetType(QuataTia.AddLocation)) = Sub(f)
                                                    Forms.AddLocation.txtDescrption.Text = "Patio"
                                                    Forms.AddLocation.btnOK.PerformClick()
                                                End Sub
        Click(outlets.btnInsert)
        Assert.Equal("Patio", outlets.LocGridView.Rows(3).Cells(1).Value)
        ClickCell(outlets.LocGridView, 3)
        Within(GetType(QuataTia.AddLocation)) = Sub(f)
                                                    Assert.Equal("Patio", Forms.AddLocation.txtDescrption.Text)
                                                    Forms.AddLocation.txtDescrption.Text = "Terrace"
                                                    Forms.AddLocation.btnOK.PerformClick()
                                                End Sub
        Click(outlets.btnEdit)
        Assert.Equal("Terrace", outlets.LocGridView.Rows(3).Cells(1).Value)
        Click(outlets.btnDelete)
        Assert.Equal(3, outlets.LocGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub ControlManagerOpensOnlyForAnAdministrator()
        Dim main = Forms.IxvoTraPOS
        Forms.User.txtAccessLevel.Text = "Manager"
        Answering(Sub() main.ToolStripButton2.PerformClick())
        Assert.Empty(Said)
        Forms.User.txtAccessLevel.Text = "Administrator"
        Dim listed As Boolean
        Within(GetType(QuataTia.ControlPane)) = Sub(f)
                                                    Within(GetType(QuataTia.PurchaseOrder)) = Sub(p)
                                                                                                  listed = True
                                                                                                  Forms.PurchaseOrder.btnClose.PerformClick()
                                                                                              End Sub
                                                    Forms.ControlPane.btnPurchaseOrder.PerformClick()
                                                    Forms.ControlPane.btnClose.PerformClick()
                                                End Sub
        Answering(Sub() main.ToolStripButton2.PerformClick())
        Assert.Empty(Said)
        Assert.True(listed)
    End Sub
End Class
