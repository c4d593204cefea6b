<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IxvoTraPOS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IxvoTraPOS))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogonScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwitchToTrainningEnvironmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwitchToRealEnvirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PointOfSalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PointOfSalesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenCashDrawerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndOfDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintJournalByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintJournalByEmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCheckListingDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCheckListingSumaaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDailyPostingReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDepositReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintControlReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayVoidReasonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DayEndReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndOfDayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SlaesSummaryByAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesDetailByItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeTipReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemListingByCategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemListingByLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryReOrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryValueReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemAndInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhysicalInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StaffInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpecialKitchenMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.POSOutletIdentificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShiftIdentificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurationAndSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurgeFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchForHelpOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutIxvoTraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.CurrentUserLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.StripUser = New System.Windows.Forms.ToolStripStatusLabel
        Me.StripToday = New System.Windows.Forms.ToolStripStatusLabel
        Me.StripCurrentDate = New System.Windows.Forms.ToolStripStatusLabel
        Me.StripAuditDate = New System.Windows.Forms.ToolStripStatusLabel
        Me.ConnectedStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.AuditDateLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cashdrawer = New System.IO.Ports.SerialPort(Me.components)
        Me.txtHold = New System.Windows.Forms.TextBox
        Me.txtTrial = New System.Windows.Forms.TextBox
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.CurrentDate = New System.Windows.Forms.ToolStripStatusLabel
        Me.AuditDate = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.PointOfSalesToolStripMenuItem, Me.EndOfDayToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.MaintenanceToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(643, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintSetupToolStripMenuItem, Me.LogonScreenToolStripMenuItem, Me.SwitchToTrainningEnvironmentToolStripMenuItem, Me.SwitchToRealEnvirToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'LogonScreenToolStripMenuItem
        '
        Me.LogonScreenToolStripMenuItem.Name = "LogonScreenToolStripMenuItem"
        Me.LogonScreenToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.LogonScreenToolStripMenuItem.Text = "Logon-Screen"
        '
        'SwitchToTrainningEnvironmentToolStripMenuItem
        '
        Me.SwitchToTrainningEnvironmentToolStripMenuItem.Name = "SwitchToTrainningEnvironmentToolStripMenuItem"
        Me.SwitchToTrainningEnvironmentToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SwitchToTrainningEnvironmentToolStripMenuItem.Text = "Switch to Trainning Environment"
        '
        'SwitchToRealEnvirToolStripMenuItem
        '
        Me.SwitchToRealEnvirToolStripMenuItem.Name = "SwitchToRealEnvirToolStripMenuItem"
        Me.SwitchToRealEnvirToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SwitchToRealEnvirToolStripMenuItem.Text = "Switch to Real-Environment"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'PointOfSalesToolStripMenuItem
        '
        Me.PointOfSalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PointOfSalesToolStripMenuItem1, Me.OpenCashDrawerToolStripMenuItem})
        Me.PointOfSalesToolStripMenuItem.Name = "PointOfSalesToolStripMenuItem"
        Me.PointOfSalesToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.PointOfSalesToolStripMenuItem.Text = "Transaction"
        '
        'PointOfSalesToolStripMenuItem1
        '
        Me.PointOfSalesToolStripMenuItem1.Name = "PointOfSalesToolStripMenuItem1"
        Me.PointOfSalesToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.PointOfSalesToolStripMenuItem1.Text = "Transaction"
        '
        'OpenCashDrawerToolStripMenuItem
        '
        Me.OpenCashDrawerToolStripMenuItem.Name = "OpenCashDrawerToolStripMenuItem"
        Me.OpenCashDrawerToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.OpenCashDrawerToolStripMenuItem.Text = "Open Cash Drawer"
        '
        'EndOfDayToolStripMenuItem
        '
        Me.EndOfDayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintJournalByDateToolStripMenuItem, Me.PrintJournalByEmployeeToolStripMenuItem, Me.PrintCheckListingDetailsToolStripMenuItem, Me.PrintCheckListingSumaaryToolStripMenuItem, Me.PrintDailyPostingReportToolStripMenuItem, Me.PrintDepositReportToolStripMenuItem, Me.PrintControlReportToolStripMenuItem, Me.DisplayVoidReasonToolStripMenuItem, Me.DayEndReportToolStripMenuItem, Me.EndOfDayToolStripMenuItem1})
        Me.EndOfDayToolStripMenuItem.Name = "EndOfDayToolStripMenuItem"
        Me.EndOfDayToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.EndOfDayToolStripMenuItem.Text = "End of day"
        '
        'PrintJournalByDateToolStripMenuItem
        '
        Me.PrintJournalByDateToolStripMenuItem.Name = "PrintJournalByDateToolStripMenuItem"
        Me.PrintJournalByDateToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintJournalByDateToolStripMenuItem.Text = "Print Journal by date"
        '
        'PrintJournalByEmployeeToolStripMenuItem
        '
        Me.PrintJournalByEmployeeToolStripMenuItem.Name = "PrintJournalByEmployeeToolStripMenuItem"
        Me.PrintJournalByEmployeeToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintJournalByEmployeeToolStripMenuItem.Text = "Print Journal by Employee"
        '
        'PrintCheckListingDetailsToolStripMenuItem
        '
        Me.PrintCheckListingDetailsToolStripMenuItem.Name = "PrintCheckListingDetailsToolStripMenuItem"
        Me.PrintCheckListingDetailsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintCheckListingDetailsToolStripMenuItem.Text = "Print Check Listing Details"
        '
        'PrintCheckListingSumaaryToolStripMenuItem
        '
        Me.PrintCheckListingSumaaryToolStripMenuItem.Name = "PrintCheckListingSumaaryToolStripMenuItem"
        Me.PrintCheckListingSumaaryToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintCheckListingSumaaryToolStripMenuItem.Text = "Print Check Listing Summary"
        '
        'PrintDailyPostingReportToolStripMenuItem
        '
        Me.PrintDailyPostingReportToolStripMenuItem.Name = "PrintDailyPostingReportToolStripMenuItem"
        Me.PrintDailyPostingReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintDailyPostingReportToolStripMenuItem.Text = "Print Daily Posting Report"
        '
        'PrintDepositReportToolStripMenuItem
        '
        Me.PrintDepositReportToolStripMenuItem.Name = "PrintDepositReportToolStripMenuItem"
        Me.PrintDepositReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintDepositReportToolStripMenuItem.Text = "Print Deposit Report"
        '
        'PrintControlReportToolStripMenuItem
        '
        Me.PrintControlReportToolStripMenuItem.Name = "PrintControlReportToolStripMenuItem"
        Me.PrintControlReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintControlReportToolStripMenuItem.Text = "Print Control Report"
        '
        'DisplayVoidReasonToolStripMenuItem
        '
        Me.DisplayVoidReasonToolStripMenuItem.Name = "DisplayVoidReasonToolStripMenuItem"
        Me.DisplayVoidReasonToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DisplayVoidReasonToolStripMenuItem.Text = "Display Void Reason"
        '
        'DayEndReportToolStripMenuItem
        '
        Me.DayEndReportToolStripMenuItem.Name = "DayEndReportToolStripMenuItem"
        Me.DayEndReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DayEndReportToolStripMenuItem.Text = "Day End Report"
        '
        'EndOfDayToolStripMenuItem1
        '
        Me.EndOfDayToolStripMenuItem1.Name = "EndOfDayToolStripMenuItem1"
        Me.EndOfDayToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.EndOfDayToolStripMenuItem1.Text = "End of Day Processing"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SlaesSummaryByAccountToolStripMenuItem, Me.SalesDetailByItemToolStripMenuItem, Me.EmployeeTipReportToolStripMenuItem, Me.ItemListingByCategoryToolStripMenuItem, Me.ItemListingByLocationToolStripMenuItem, Me.InventoryReOrderReportToolStripMenuItem, Me.InventoryValueReportToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'SlaesSummaryByAccountToolStripMenuItem
        '
        Me.SlaesSummaryByAccountToolStripMenuItem.Name = "SlaesSummaryByAccountToolStripMenuItem"
        Me.SlaesSummaryByAccountToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.SlaesSummaryByAccountToolStripMenuItem.Text = "Sales Summary by Account"
        '
        'SalesDetailByItemToolStripMenuItem
        '
        Me.SalesDetailByItemToolStripMenuItem.Name = "SalesDetailByItemToolStripMenuItem"
        Me.SalesDetailByItemToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.SalesDetailByItemToolStripMenuItem.Text = "Sales Detail by Item"
        '
        'EmployeeTipReportToolStripMenuItem
        '
        Me.EmployeeTipReportToolStripMenuItem.Name = "EmployeeTipReportToolStripMenuItem"
        Me.EmployeeTipReportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.EmployeeTipReportToolStripMenuItem.Text = "Employee Tip Report"
        '
        'ItemListingByCategoryToolStripMenuItem
        '
        Me.ItemListingByCategoryToolStripMenuItem.Name = "ItemListingByCategoryToolStripMenuItem"
        Me.ItemListingByCategoryToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ItemListingByCategoryToolStripMenuItem.Text = "Item Listing by Category"
        '
        'ItemListingByLocationToolStripMenuItem
        '
        Me.ItemListingByLocationToolStripMenuItem.Name = "ItemListingByLocationToolStripMenuItem"
        Me.ItemListingByLocationToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ItemListingByLocationToolStripMenuItem.Text = "Item Listing by Location"
        '
        'InventoryReOrderReportToolStripMenuItem
        '
        Me.InventoryReOrderReportToolStripMenuItem.Name = "InventoryReOrderReportToolStripMenuItem"
        Me.InventoryReOrderReportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.InventoryReOrderReportToolStripMenuItem.Text = "Inventory Re-Order Report"
        '
        'InventoryValueReportToolStripMenuItem
        '
        Me.InventoryValueReportToolStripMenuItem.Name = "InventoryValueReportToolStripMenuItem"
        Me.InventoryValueReportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.InventoryValueReportToolStripMenuItem.Text = "Inventory Value Report"
        '
        'MaintenanceToolStripMenuItem
        '
        Me.MaintenanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemAndInventoryToolStripMenuItem, Me.MoveItemsToolStripMenuItem, Me.PhysicalInventoryToolStripMenuItem, Me.InventoryAdjustmentToolStripMenuItem, Me.VendorInformationToolStripMenuItem, Me.StaffInformationToolStripMenuItem, Me.SpecialKitchenMessageToolStripMenuItem, Me.POSOutletIdentificationToolStripMenuItem, Me.ShiftIdentificationToolStripMenuItem, Me.ConfigurationAndSettingsToolStripMenuItem, Me.PurgeFilesToolStripMenuItem})
        Me.MaintenanceToolStripMenuItem.Name = "MaintenanceToolStripMenuItem"
        Me.MaintenanceToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.MaintenanceToolStripMenuItem.Text = "Maintenance"
        '
        'ItemAndInventoryToolStripMenuItem
        '
        Me.ItemAndInventoryToolStripMenuItem.Name = "ItemAndInventoryToolStripMenuItem"
        Me.ItemAndInventoryToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ItemAndInventoryToolStripMenuItem.Text = "Items and Inventory"
        '
        'MoveItemsToolStripMenuItem
        '
        Me.MoveItemsToolStripMenuItem.Name = "MoveItemsToolStripMenuItem"
        Me.MoveItemsToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.MoveItemsToolStripMenuItem.Text = "Move Items"
        '
        'PhysicalInventoryToolStripMenuItem
        '
        Me.PhysicalInventoryToolStripMenuItem.Name = "PhysicalInventoryToolStripMenuItem"
        Me.PhysicalInventoryToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PhysicalInventoryToolStripMenuItem.Text = "Physical Inventory"
        '
        'InventoryAdjustmentToolStripMenuItem
        '
        Me.InventoryAdjustmentToolStripMenuItem.Name = "InventoryAdjustmentToolStripMenuItem"
        Me.InventoryAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.InventoryAdjustmentToolStripMenuItem.Text = "Inventory Adjustment"
        '
        'VendorInformationToolStripMenuItem
        '
        Me.VendorInformationToolStripMenuItem.Name = "VendorInformationToolStripMenuItem"
        Me.VendorInformationToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.VendorInformationToolStripMenuItem.Text = "Vendor Information"
        '
        'StaffInformationToolStripMenuItem
        '
        Me.StaffInformationToolStripMenuItem.Name = "StaffInformationToolStripMenuItem"
        Me.StaffInformationToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.StaffInformationToolStripMenuItem.Text = "Staff Information"
        '
        'SpecialKitchenMessageToolStripMenuItem
        '
        Me.SpecialKitchenMessageToolStripMenuItem.Name = "SpecialKitchenMessageToolStripMenuItem"
        Me.SpecialKitchenMessageToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.SpecialKitchenMessageToolStripMenuItem.Text = "Special Kitchen Messages"
        '
        'POSOutletIdentificationToolStripMenuItem
        '
        Me.POSOutletIdentificationToolStripMenuItem.Name = "POSOutletIdentificationToolStripMenuItem"
        Me.POSOutletIdentificationToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.POSOutletIdentificationToolStripMenuItem.Text = "POS Outlet Identification"
        '
        'ShiftIdentificationToolStripMenuItem
        '
        Me.ShiftIdentificationToolStripMenuItem.Name = "ShiftIdentificationToolStripMenuItem"
        Me.ShiftIdentificationToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ShiftIdentificationToolStripMenuItem.Text = "Shift Identification"
        '
        'ConfigurationAndSettingsToolStripMenuItem
        '
        Me.ConfigurationAndSettingsToolStripMenuItem.Name = "ConfigurationAndSettingsToolStripMenuItem"
        Me.ConfigurationAndSettingsToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ConfigurationAndSettingsToolStripMenuItem.Text = "Configuration and Settings"
        '
        'PurgeFilesToolStripMenuItem
        '
        Me.PurgeFilesToolStripMenuItem.Name = "PurgeFilesToolStripMenuItem"
        Me.PurgeFilesToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PurgeFilesToolStripMenuItem.Text = "Purge Files"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TileToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'TileToolStripMenuItem
        '
        Me.TileToolStripMenuItem.Name = "TileToolStripMenuItem"
        Me.TileToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TileToolStripMenuItem.Text = "Tile"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CascadeToolStripMenuItem.Text = "Cascade"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "Arrange Icons"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchForHelpOnlineToolStripMenuItem, Me.ContentsToolStripMenuItem, Me.AboutIxvoTraToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'SearchForHelpOnlineToolStripMenuItem
        '
        Me.SearchForHelpOnlineToolStripMenuItem.Name = "SearchForHelpOnlineToolStripMenuItem"
        Me.SearchForHelpOnlineToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SearchForHelpOnlineToolStripMenuItem.Text = "Search for help online"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ContentsToolStripMenuItem.Text = "Contents"
        '
        'AboutIxvoTraToolStripMenuItem
        '
        Me.AboutIxvoTraToolStripMenuItem.Name = "AboutIxvoTraToolStripMenuItem"
        Me.AboutIxvoTraToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AboutIxvoTraToolStripMenuItem.Text = "About IxvoTra"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AllowItemReorder = True
        Me.StatusStrip1.AllowMerge = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentUserLabel, Me.StripUser, Me.CurrentDate, Me.StripToday, Me.StripCurrentDate, Me.AuditDate, Me.StripAuditDate, Me.ConnectedStatusLabel})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 355)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(643, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'CurrentUserLabel
        '
        Me.CurrentUserLabel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CurrentUserLabel.Margin = New System.Windows.Forms.Padding(50, 3, 0, 2)
        Me.CurrentUserLabel.Name = "CurrentUserLabel"
        Me.CurrentUserLabel.Size = New System.Drawing.Size(73, 17)
        Me.CurrentUserLabel.Text = "Current User:"
        '
        'StripUser
        '
        Me.StripUser.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StripUser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.StripUser.Margin = New System.Windows.Forms.Padding(0, 3, 50, 2)
        Me.StripUser.Name = "StripUser"
        Me.StripUser.Size = New System.Drawing.Size(51, 17)
        Me.StripUser.Text = "StripUser"
        '
        'StripToday
        '
        Me.StripToday.BackColor = System.Drawing.SystemColors.Control
        Me.StripToday.Margin = New System.Windows.Forms.Padding(1, 3, 0, 2)
        Me.StripToday.Name = "StripToday"
        Me.StripToday.Size = New System.Drawing.Size(41, 17)
        Me.StripToday.Text = "Today,"
        '
        'StripCurrentDate
        '
        Me.StripCurrentDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StripCurrentDate.Name = "StripCurrentDate"
        Me.StripCurrentDate.Size = New System.Drawing.Size(79, 17)
        Me.StripCurrentDate.Text = "ToolStripCDate"
        '
        'StripAuditDate
        '
        Me.StripAuditDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StripAuditDate.Margin = New System.Windows.Forms.Padding(1, 3, 0, 2)
        Me.StripAuditDate.Name = "StripAuditDate"
        Me.StripAuditDate.Size = New System.Drawing.Size(58, 17)
        Me.StripAuditDate.Text = "Audit Date"
        '
        'ConnectedStatusLabel
        '
        Me.ConnectedStatusLabel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ConnectedStatusLabel.Margin = New System.Windows.Forms.Padding(70, 3, 0, 2)
        Me.ConnectedStatusLabel.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.ConnectedStatusLabel.Name = "ConnectedStatusLabel"
        Me.ConnectedStatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ConnectedStatusLabel.Size = New System.Drawing.Size(127, 17)
        Me.ConnectedStatusLabel.Text = "Connected/Disconnected"
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(38, 17)
        Me.StatusLabel3.Text = "Status"
        '
        'AuditDateLabel1
        '
        Me.AuditDateLabel1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AuditDateLabel1.Name = "AuditDateLabel1"
        Me.AuditDateLabel1.Size = New System.Drawing.Size(58, 17)
        Me.AuditDateLabel1.Text = "Audit Date"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(643, 60)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.avail
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(79, 57)
        Me.ToolStripButton1.Text = "Transaction"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Jornnal
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(107, 57)
        Me.ToolStripButton2.Text = "Control Manager"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.audit
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(54, 57)
        Me.ToolStripButton3.Text = "Dayend"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.Calc
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(69, 57)
        Me.ToolStripButton6.Text = "Calculator"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.Exit1
        Me.ToolStripButton4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(44, 57)
        Me.ToolStripButton4.Text = "Exit"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.SignIn
        Me.ToolStripButton5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(53, 57)
        Me.ToolStripButton5.Text = "Sign-In"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 60)
        '
        'txtHold
        '
        Me.txtHold.Location = New System.Drawing.Point(533, 329)
        Me.txtHold.Name = "txtHold"
        Me.txtHold.Size = New System.Drawing.Size(100, 20)
        Me.txtHold.TabIndex = 12
        Me.txtHold.Text = "Hold"
        Me.txtHold.Visible = False
        '
        'txtTrial
        '
        Me.txtTrial.Location = New System.Drawing.Point(244, 314)
        Me.txtTrial.Name = "txtTrial"
        Me.txtTrial.Size = New System.Drawing.Size(100, 20)
        Me.txtTrial.TabIndex = 14
        Me.txtTrial.Visible = False
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'FileToolStripMenuItem2
        '
        Me.FileToolStripMenuItem2.Name = "FileToolStripMenuItem2"
        Me.FileToolStripMenuItem2.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem2.Text = "File"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'CurrentDate
        '
        Me.CurrentDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CurrentDate.Name = "CurrentDate"
        Me.CurrentDate.Size = New System.Drawing.Size(70, 17)
        Me.CurrentDate.Text = "Current Date"
        '
        'AuditDate
        '
        Me.AuditDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AuditDate.Margin = New System.Windows.Forms.Padding(40, 3, 0, 2)
        Me.AuditDate.Name = "AuditDate"
        Me.AuditDate.Size = New System.Drawing.Size(58, 17)
        Me.AuditDate.Text = "Audit Date"
        '
        'IxvoTraPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(643, 377)
        Me.Controls.Add(Me.txtTrial)
        Me.Controls.Add(Me.txtHold)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "IxvoTraPOS"
        Me.Text = "IxvoTra - POS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogonScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchToTrainningEnvironmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchToRealEnvirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointOfSalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointOfSalesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenCashDrawerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndOfDayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintJournalByDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintJournalByEmployeeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCheckListingDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCheckListingSumaaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDailyPostingReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDepositReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintControlReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayVoidReasonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndOfDayToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlaesSummaryByAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesDetailByItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeTipReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemListingByCategoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemListingByLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryReOrderReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryValueReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemAndInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhysicalInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StaffInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialKitchenMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents POSOutletIdentificationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShiftIdentificationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationAndSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchForHelpOnlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutIxvoTraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CurrentUserLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents AuditDateLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cashdrawer As System.IO.Ports.SerialPort
    Friend WithEvents StripUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StripCurrentDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StripToday As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtHold As System.Windows.Forms.TextBox
    Friend WithEvents DayEndReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtTrial As System.Windows.Forms.TextBox
    Friend WithEvents StripAuditDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ConnectedStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CurrentDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AuditDate As System.Windows.Forms.ToolStripStatusLabel

End Class
