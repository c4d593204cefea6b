''' <summary>
''' Purchase orders: created with lines picked through ItemList, changed, and received into stock.
''' </summary>
Public Class PurchaseTests
    Inherits Harness

    Private Function OpenOrders() As QuataTia.PurchaseOrder
        Execute("INSERT INTO Vendor (BusinessName) VALUES ('Acme')")
        Execute("INSERT INTO Vendor (BusinessName) VALUES ('Globex')")
        Execute("INSERT INTO Item (ID, ItemName, IssueUnitCost) VALUES ('C1', 'Coke', 0.5)")
        Execute("INSERT INTO Item (ID, ItemName, IssueUnitCost) VALUES ('F1', 'Fanta', 2)")
        Forms.User.txtUsername.Text = "boss"
        Forms.IxvoTraPOS.StripCurrentDate.Text = Today
        Return Opened(Forms.PurchaseOrder)
    End Function

    Private Function AddLine(ByVal row As Integer, ByVal quantity As String) As Action(Of Form)
        Return Sub(f)
                   Within(GetType(QuataTia.ItemList)) = Sub(list)
                                                            CellClick(Forms.ItemList.ListGridView1, row)
                                                            Forms.ItemList.btnOK.PerformClick()
                                                        End Sub
                   Forms.AddPurchaseDetail.btnSelect.PerformClick()
                   Forms.AddPurchaseDetail.txtOrderQty.Text = quantity
                   Forms.AddPurchaseDetail.btnOk.PerformClick()
               End Sub
    End Function

    Private Sub NewOrder(ByVal orders As QuataTia.PurchaseOrder)
        Within(GetType(QuataTia.AddPurchaseOrder)) = Sub(f)
                                                         Dim order = Forms.AddPurchaseOrder
                                                         Within(GetType(QuataTia.AddPurchaseDetail)) = AddLine(0, "10")
                                                         order.btnInsert.PerformClick()
                                                         Within(GetType(QuataTia.AddPurchaseDetail)) = AddLine(1, "4")
                                                         order.btnInsert.PerformClick()
                                                         order.CboVendor.SelectedIndex = 1
                                                         order.btnOK.PerformClick()
                                                     End Sub
        Click(orders.btnNew)
    End Sub

    <Fact>
    Public Sub ANewOrderWithTwoPickedLinesShowsWithItsAmount()
        Dim orders = OpenOrders()
        NewOrder(orders)
        Assert.Equal(1, orders.DataGridView1.Rows.Count)
        Dim row = orders.DataGridView1.Rows(0)
        Assert.Equal("Globex", row.Cells(1).Value)
        Assert.Equal("New", row.Cells(2).Value)
        Assert.Equal(13D, CDec(row.Cells(3).Value))
        Assert.Equal("boss", row.Cells(4).Value)
        Dim lines = Query("SELECT ItemID, ItID, OrderQuantity, UnitCost FROM PurchaseOrderDetails WHERE PurchaseOrderID=1 ORDER BY ID")
        Assert.Equal("Coke", lines.Rows(0)(0))
        Assert.Equal("F1", lines.Rows(1)(1))
        Assert.Equal(4L, CLng(lines.Rows(1)(2)))
    End Sub

    <Fact>
    Public Sub ChangingALinesQuantityChangesIt()
        Dim orders = OpenOrders()
        NewOrder(orders)
        ClickCell(orders.DataGridView1, 0)
        Within(GetType(QuataTia.AddPurchaseOrder)) = Sub(f)
                                                         Dim order = Forms.AddPurchaseOrder
                                                         CellClick(order.PuDetailGridView, 1)
                                                         Within(GetType(QuataTia.AddPurchaseDetail)) = Sub(d)
                                                                                                           Assert.Equal("F1", Forms.AddPurchaseDetail.txtItemID.Text)
                                                                                                           Forms.AddPurchaseDetail.txtOrderQty.Text = "6"
                                                                                                           Forms.AddPurchaseDetail.btnOk.PerformClick()
                                                                                                       End Sub
                                                         order.btnChange.PerformClick()
                                                         order.btnCancel.PerformClick()
                                                     End Sub
        Click(orders.btnChange)
        Assert.Equal(6L, CLng(Query("SELECT OrderQuantity FROM PurchaseOrderDetails WHERE ItID='F1'").Rows(0)(0)))
        Assert.Equal(2D, CDec(Query("SELECT UnitCost FROM PurchaseOrderDetails WHERE ItID='F1'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ReceivingALineAddsTheItemsStockAndShowsItReceived()
        Dim orders = OpenOrders()
        NewOrder(orders)
        ClickCell(orders.DataGridView1, 0)
        Dim received As Object() = Nothing
        Within(GetType(QuataTia.AddPurchaseOrder)) = Sub(f)
                                                         Dim order = Forms.AddPurchaseOrder
                                                         order.TabControl1.SelectedTab = order.TabPage2
                                                         CellClick(order.InvRecGridView, 0)
                                                         Within(GetType(QuataTia.PurchasetoLocation)) = Sub(d) Forms.PurchasetoLocation.btnReceive.PerformClick()
                                                         order.btnRLI.PerformClick()
                                                         received = order.InvRecGridView.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray()
                                                         order.btnCancel.PerformClick()
                                                     End Sub
        Click(orders.btnChange)
        Assert.Equal(Today, CDate(received(3)))
        Assert.True(CBool(received(4)))
        Dim stock = Query("SELECT ItemID, OnHandLoc FROM ItemLocation")
        Assert.Equal("C1", stock.Rows(0)(0))
        Assert.Equal(10L, CLng(stock.Rows(0)(1)))
    End Sub

    <Fact>
    Public Sub ChangeWithNoLinePickedSaysSelectToChange()
        Dim orders = OpenOrders()
        NewOrder(orders)
        ClickCell(orders.DataGridView1, 0)
        Within(GetType(QuataTia.AddPurchaseOrder)) = Sub(f)
                                                         Forms.AddPurchaseOrder.btnChange.PerformClick()
                                                         Forms.AddPurchaseOrder.btnCancel.PerformClick()
                                                     End Sub
        Said.Clear()
        Click(orders.btnChange)
        Assert.Equal({"Select to Change"}, Said)
        Assert.Equal(10L, CLng(Query("SELECT OrderQuantity FROM PurchaseOrderDetails WHERE ItID='C1'").Rows(0)(0)))
    End Sub
End Class
