''' <summary>
''' Maintenance: sub-categories, items, stock and vendors.
''' </summary>
Public Class MaintenanceTests
    Inherits Harness

    <Fact>
    Public Sub SubCategoryAddedAndChangedThroughCategories()
        Dim list = Opened(Forms.Categories)
        Within(GetType(QuataTia.AddingaCatagory)) = Sub(f)
                                                        Forms.AddingaCatagory.txtID.Text = "DR"
                                                        Forms.AddingaCatagory.txtCategName.Text = "Drinks"
                                                        Forms.AddingaCatagory.ChkBar.Checked = True
                                                        Forms.AddingaCatagory.btnOK.PerformClick()
                                                    End Sub
        Click(list.btnInsert)
        Assert.Equal("DR", list.CatGridView.Rows(0).Cells(0).Value)
        Assert.Equal("Bar", Query("SELECT Location FROM subcategory WHERE id='DR'").Rows(0)(0))

        Click(list.btnChange)
        Assert.Equal({"Select to Change"}, Said)
        ClickCell(list.CatGridView, 0)
        Within(GetType(QuataTia.EditCatagory)) = Sub(f)
                                                     Assert.Equal("Drinks", Forms.EditCatagory.txtCategName.Text)
                                                     Assert.True(Forms.EditCatagory.ChkBar.Checked)
                                                     Forms.EditCatagory.txtCategName.Text = "Cold drinks"
                                                     Forms.EditCatagory.btnOK.PerformClick()
                                                 End Sub
        Click(list.btnChange)
        Assert.Equal("Cold drinks", list.CatGridView.Rows(0).Cells(2).Value)

        Dim items = Opened(Forms.ItemAndInventory)
        Assert.Contains("DR", items.CboCateg.Items.Cast(Of DataRowView).Select(Function(r) r("ID").ToString))
    End Sub

    <Fact>
    Public Sub ItemAddedChangedAndDeletedShowInTheList()
        Execute("INSERT INTO subcategory (id, categname) VALUES ('DR', 'Drinks')")
        Dim items = Opened(Forms.ItemAndInventory)
        Within(GetType(QuataTia.AddItem)) = Sub(f)
                                                Forms.AddItem.txtID.Text = "C1"
                                                Forms.AddItem.txtItemName.Text = "Coke"
                                                Forms.AddItem.txtPrice.Text = "2.5"
                                                Forms.AddItem.txtAccCode.Text = "113"
                                                Forms.AddItem.btnSave.PerformClick()
                                            End Sub
        Click(items.btnInsert)
        Assert.Equal(1, items.ItemListGridView.Rows.Count)
        Assert.Equal("Coke", items.ItemListGridView.Rows(0).Cells(2).Value)
        Dim saved = Query("SELECT SubCategoryID, LocationID, Price, AccCode FROM Item").Rows(0)
        Assert.Equal("DR", saved(0))
        Assert.Equal(1L, CLng(saved(1)))
        Assert.Equal(2.5D, CDec(saved(2)))

        ClickCell(items.ItemListGridView, 0)
        Assert.Equal("C1", items.txtItemId.Text)
        Within(GetType(QuataTia.EditItem)) = Sub(f)
                                                 Assert.Equal("Coke", Forms.EditItem.txtItemName.Text)
                                                 Forms.EditItem.txtItemName.Text = "Coca-Cola"
                                                 Forms.EditItem.btnSave.PerformClick()
                                             End Sub
        Click(items.btnChange)
        Assert.Equal("Coca-Cola", items.ItemListGridView.Rows(0).Cells(2).Value)

        Click(items.btnDelete)
        Assert.Equal(0, items.ItemListGridView.Rows.Count)
        Assert.Empty(Said)
    End Sub

    Private Sub Stock(ByVal form As Form, ByVal quantity As String)
        Opened(form)
        Dim combo As ComboBox = form.Controls.Find("CboItemNo", True)(0)
        combo.Text = "Coke"
        form.Controls.Find("LbNewQty", True)(0).Text = quantity
        Click(form.Controls.Find("Button1", True)(0))
    End Sub

    <Fact>
    Public Sub StockAdjustedAndMovedShowsAsOnHandFigures()
        Execute("INSERT INTO Item (ID, ItemName) VALUES ('C1', 'Coke')")
        Stock(Forms.InvMainLoc, "50")
        Stock(Forms.InvStoreRm, "20")
        Stock(Forms.AdjustmentInvLoc, "3")
        Stock(Forms.AdjustmentStore, "2")
        Dim move = Opened(Forms.MoveTrans)
        move.CboItemNo.Text = "Coke"
        move.txtQty.Text = "5"
        move.CboFrom.Text = "Store Room"
        Click(move.btnMove)

        Dim items = Opened(Forms.ItemAndInventory)
        ClickCell(items.ItemListGridView, 0)
        Assert.Equal(52L, CLng(items.InvGridView.Rows(0).Cells(1).Value))
        Assert.Equal(13L, CLng(items.InvGridView.Rows(0).Cells(2).Value))

        Dim physical = Opened(Forms.PhysicalInventory)
        Assert.Equal(52L, CLng(physical.InvGridView.Rows(0).Cells(2).Value))
        Assert.Equal(13L, CLng(physical.InvGridView.Rows(0).Cells(3).Value))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub VendorAddedAndChangedShowsInTheListing()
        Dim vendors = Opened(Forms.VendorListing)
        Within(GetType(QuataTia.AddVendorInfo)) = Sub(f)
                                                      Forms.AddVendorInfo.txtName.Text = "Acme"
                                                      Forms.AddVendorInfo.txtAdderss1.Text = "1 Main St"
                                                      Forms.AddVendorInfo.txtCity.Text = "Springfield"
                                                      Forms.AddVendorInfo.btnSave.PerformClick()
                                                  End Sub
        Click(vendors.btnInsert)
        Assert.Equal("Acme", vendors.VendorGridView.Rows(0).Cells(1).Value)
        Assert.Equal("1 Main St  Springfield  ", vendors.VendorGridView.Rows(0).Cells(2).Value)

        ClickCell(vendors.VendorGridView, 0)
        Within(GetType(QuataTia.AddVendorInfo)) = Sub(f)
                                                      Assert.Equal("Springfield", Forms.AddVendorInfo.txtCity.Text)
                                                      Forms.AddVendorInfo.txtName.Text = "Acme Supplies"
                                                      Forms.AddVendorInfo.btnSave.PerformClick()
                                                  End Sub
        Click(vendors.btnChange)
        Assert.Equal(1, vendors.VendorGridView.Rows.Count)
        Assert.Equal("Acme Supplies", vendors.VendorGridView.Rows(0).Cells(1).Value)
        Assert.Empty(Said)
    End Sub
End Class
