''' <summary>
''' Every report opens, names its report definition and shows the rows its query computes.
''' </summary>
Public Class ReportTests
    Inherits Harness

    Public Sub New()
        Execute("INSERT INTO Location (Name) VALUES ('Patio')")
        Execute("INSERT INTO Item (ID, ItemName, SubCategoryID, LocationID, Price, IssueUnitCost) VALUES ('C1', 'Coke', 'DR', 2, 2.5, 0.5)")
        Execute("INSERT INTO Item (ID, ItemName, SubCategoryID, LocationID, Price, IssueUnitCost) VALUES ('B1', 'Burger', 'FO', 1, 8, 3)")
        Execute("INSERT INTO [Transaction] (ItemID, Description, Qty, Price, Amount, Status, UserID, ReceiptNo, AccCode) VALUES ('C1', 'Coke', 2, 2.5, 5, 'Sold', 'ann', 1, 113)")
        Execute("INSERT INTO [Transaction] (ItemID, Description, Qty, Price, Amount, Status, UserID, ReceiptNo, AccCode) VALUES ('B1', 'Burger', 1, 8, 8, 'Sold', 'bob', 2, 200)")
        Execute("INSERT INTO [Transaction] (ItemID, Description, Qty, Price, Amount, Status, UserID, ReceiptNo, AccCode, TableNo) VALUES ('C1', 'Coke', 1, 2.5, 2.5, 'Hold', 'ann', 3, 113, 4)")
    End Sub

    ''' <summary>
    ''' The rows the report shows, one string a row of the fields its definition lists.
    ''' </summary>
    Private Function Shown(ByVal form As Form, ByVal definition As String) As String()
        If Not form.Visible Then Opened(form)
        Dim viewer As Microsoft.Reporting.WinForms.ReportViewer = form.Controls.Find("ReportViewer1", True)(0)
        Assert.Equal("QuataTia." & definition & ".rdlc", viewer.Title.Text)
        Dim columns = viewer.Grid.Columns.Cast(Of DataGridViewColumn).ToList()
        Return viewer.Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", columns.Select(Function(c) Format(r.Cells(c.Index).Value)))).ToArray()
    End Function

    Private Shared Function Format(ByVal value As Object) As String
        If TypeOf value Is Decimal OrElse TypeOf value Is Double Then Return CDec(value).ToString("0.00")
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd")
        Return Convert.ToString(value)
    End Function

    <Fact>
    Public Sub DepositReportListsTheDaysLinesWithTheirAmounts()
        Assert.Equal({"1|Coke|2|5.00|Sold", "3|Coke|1|2.50|Hold", "2|Burger|1|8.00|Sold"}, Shown(Forms.DepositReport, "DepositReport"))
    End Sub

    <Fact>
    Public Sub DayEndReportListsTheDaysLines()
        Assert.Equal({"1|Coke|2|2.50|5.00|Sold|ann", "3|Coke|1|2.50|2.50|Hold|ann", "2|Burger|1|8.00|8.00|Sold|bob"}, Shown(Forms.Dayendclosereport, "DayendReport"))
    End Sub

    <Fact>
    Public Sub JournalByEmployeeListsEachUsersLines()
        Assert.Equal({"ann|1|Coke|2|5.00|Sold", "ann|3|Coke|1|2.50|Hold", "bob|2|Burger|1|8.00|Sold"}, Shown(Forms.PrintJournalbyEmployee, "JournalByEmployee"))
    End Sub

    <Fact>
    Public Sub CheckListingDetailsListsTheLinesByCheck()
        Dim rows = Shown(Forms.CheckListDetail, "CheckListingDetailReport")
        Assert.Equal(3, rows.Length)
        Assert.StartsWith("1|Coke|2|2.50|5.00|Sold|ann|" & Today.ToString("yyyy-MM-dd"), rows(0))
        Assert.StartsWith("3|Coke|1|", rows(2))
    End Sub

    <Fact>
    Public Sub JournalByDateListsTheLinesInTimeOrder()
        Dim rows = Shown(Forms.PrintJournalbyDate, "PrintJournalByDateReport")
        Assert.Equal(3, rows.Length)
        Assert.StartsWith(Today.ToString("yyyy-MM-dd") & "|1|Coke|2|", rows(0))
    End Sub

    <Fact>
    Public Sub CheckListingSummaryTotalsEachCheck()
        Assert.Equal({"1|ann|Sold|1|2|5.00", "2|bob|Sold|1|1|8.00", "3|ann|Hold|1|1|2.50"}, Shown(Forms.CheckListingSummary, "CheckListingSummary"))
    End Sub

    <Fact>
    Public Sub DailyPostingTotalsTheSoldLinesByAccount()
        Assert.Equal({"113|2|5.00", "200|1|8.00"}, Shown(Forms.DailyPostingReport, "DailyPostingReport"))
    End Sub

    <Fact>
    Public Sub ItemListingsAreOrderedByCategoryAndByOutlet()
        Assert.Equal({"DR|C1|Coke|Bar|2.50", "FO|B1|Burger|Restaurant|8.00"}, Shown(Forms.ItemListingbyCategory, "ItemListingbyCategory"))
        Assert.Equal({"Bar|C1|Coke|DR|2.50", "Restaurant|B1|Burger|FO|8.00"}, Shown(Forms.ItemListingbyLocation, "ItemListingbyLocation"))
    End Sub

    <Fact>
    Public Sub InventoryValueShowsEachItemsStockAndValue()
        Execute("INSERT INTO ItemLocation (ItemID, OnHandLoc) VALUES ('C1', 50)")
        Execute("INSERT INTO ItemLocation (ItemID, OnHandAdjus) VALUES ('C1', 10)")
        Execute("INSERT INTO ItemLocation (ItemID, OnStoreLoc) VALUES ('C1', 20)")
        Execute("INSERT INTO ItemLocation (ItemID, OnStoreLoc) VALUES ('B1', 4)")
        Assert.Equal({"C1|Coke|50.00|0.00|10.00|40|20.00|0.00|60.00|20.00|10.00|30.00", "B1|Burger|0.00|0.00|0.00|0|4.00|0.00|4.00|0.00|12.00|12.00"}.OrderBy(Function(r) r), _
                     Shown(Forms.InventoryValueReport, "InventoryValueReport").OrderBy(Function(r) r))
    End Sub

    <Fact>
    Public Sub SalesSummaryShowsOnlyAccount113InsideThePickedDates()
        Execute("INSERT INTO TransHistory (ItemID, Description, CategoryID, Location, Qty, Price, Amount, UserID, AccCode, DateAdded) VALUES ('C1', 'Coke', 'DR', '2', 3, 2.5, 7.5, 'ann', 113, julianday('2026-12-10 12:00'))")
        Execute("INSERT INTO TransHistory (ItemID, Description, CategoryID, Location, Qty, Price, Amount, UserID, AccCode, DateAdded) VALUES ('B1', 'Burger', 'FO', '1', 1, 8, 8, 'bob', 200, julianday('2026-12-10 12:00'))")
        Execute("INSERT INTO TransHistory (ItemID, Description, CategoryID, Location, Qty, Price, Amount, UserID, AccCode, DateAdded) VALUES ('C1', 'Coke', 'DR', '2', 1, 2.5, 2.5, 'ann', 113, julianday('2026-11-01 12:00'))")
        Dim range = Forms.DateRangeReport
        range.Date1.Value = #12/1/2026#
        range.Date2.Value = #12/31/2026#
        Dim rows() As String = Nothing
        Within(GetType(QuataTia.DateRangeReport)) = Sub(f) Forms.DateRangeReport.btnOK.PerformClick()
        Within(GetType(QuataTia.SalesSummarybyAcc)) = Sub(f)
                                                          rows = Shown(f, "SalesHistory")
                                                          f.Close()
                                                      End Sub
        Answering(Sub() range.ShowDialog())
        Assert.Equal({"2026-12-10|C1|Coke|DR|2|3.00|2.50|7.50|ann|113"}, rows)

        range = Forms.DateRangeReport
        range.Date1.Value = #1/1/2025#
        range.Date2.Value = #1/31/2025#
        Within(GetType(QuataTia.DateRangeReport)) = Sub(f) Forms.DateRangeReport.btnOK.PerformClick()
        Within(GetType(QuataTia.DateRangeReport)) = Sub(f) Forms.DateRangeReport.btnOK.PerformClick()
        Within(GetType(QuataTia.SalesSummarybyAcc)) = Sub(f)
                                                          rows = Shown(f, "SalesHistory")
                                                          f.Close()
                                                      End Sub
        Answering(Sub() range.ShowDialog())
        Assert.Empty(rows)
        ' The range form is closed by the report as it closes; no error is shown.
        Assert.All(Said, Sub(text) Assert.Equal("Sales Summary by Account", text))
    End Sub
End Class
