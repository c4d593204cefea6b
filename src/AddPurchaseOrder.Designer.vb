<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddPurchaseOrder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddPurchaseOrder))
        Me.CboVendor = New System.Windows.Forms.ComboBox
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatastoreDataSet5 = New QuataTia.DatastoreDataSet5
        Me.CboCrBy = New System.Windows.Forms.ComboBox
        Me.txtSubmited = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtExpctDeliv = New System.Windows.Forms.DateTimePicker
        Me.txtCreat = New System.Windows.Forms.DateTimePicker
        Me.LbId = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnChange = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.PuDetailGridView = New System.Windows.Forms.DataGridView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnRLI = New System.Windows.Forms.Button
        Me.InvRecGridView = New System.Windows.Forms.DataGridView
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lbItem = New System.Windows.Forms.Label
        Me.VendorTableAdapter = New QuataTia.DatastoreDataSet5TableAdapters.VendorTableAdapter
        Me.LbDetailId = New System.Windows.Forms.Label
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatastoreDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PuDetailGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.InvRecGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CboVendor
        '
        Me.CboVendor.DataSource = Me.VendorBindingSource
        Me.CboVendor.DisplayMember = "BusinessName"
        Me.CboVendor.FormattingEnabled = True
        Me.CboVendor.Location = New System.Drawing.Point(120, 46)
        Me.CboVendor.Name = "CboVendor"
        Me.CboVendor.Size = New System.Drawing.Size(146, 21)
        Me.CboVendor.TabIndex = 0
        Me.CboVendor.ValueMember = "ID"
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.DatastoreDataSet5
        '
        'DatastoreDataSet5
        '
        Me.DatastoreDataSet5.DataSetName = "DatastoreDataSet5"
        Me.DatastoreDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CboCrBy
        '
        Me.CboCrBy.FormattingEnabled = True
        Me.CboCrBy.Location = New System.Drawing.Point(120, 73)
        Me.CboCrBy.Name = "CboCrBy"
        Me.CboCrBy.Size = New System.Drawing.Size(146, 21)
        Me.CboCrBy.TabIndex = 1
        '
        'txtSubmited
        '
        Me.txtSubmited.Location = New System.Drawing.Point(420, 44)
        Me.txtSubmited.Name = "txtSubmited"
        Me.txtSubmited.Size = New System.Drawing.Size(100, 20)
        Me.txtSubmited.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(113, 21)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Vendor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Created By"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Creation Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(311, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Submited"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(311, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Expected Delivery"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtExpctDeliv)
        Me.GroupBox1.Controls.Add(Me.txtCreat)
        Me.GroupBox1.Controls.Add(Me.LbId)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(525, 125)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Purchase Information"
        '
        'txtExpctDeliv
        '
        Me.txtExpctDeliv.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtExpctDeliv.Location = New System.Drawing.Point(417, 67)
        Me.txtExpctDeliv.Name = "txtExpctDeliv"
        Me.txtExpctDeliv.Size = New System.Drawing.Size(100, 20)
        Me.txtExpctDeliv.TabIndex = 13
        '
        'txtCreat
        '
        Me.txtCreat.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCreat.Location = New System.Drawing.Point(117, 95)
        Me.txtCreat.Name = "txtCreat"
        Me.txtCreat.Size = New System.Drawing.Size(146, 20)
        Me.txtCreat.TabIndex = 12
        '
        'LbId
        '
        Me.LbId.AutoSize = True
        Me.LbId.Location = New System.Drawing.Point(19, 22)
        Me.LbId.Name = "LbId"
        Me.LbId.Size = New System.Drawing.Size(29, 13)
        Me.LbId.TabIndex = 11
        Me.LbId.Text = "New"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 136)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(525, 203)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnDelete)
        Me.TabPage1.Controls.Add(Me.btnChange)
        Me.TabPage1.Controls.Add(Me.btnInsert)
        Me.TabPage1.Controls.Add(Me.PuDetailGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(517, 177)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Purchase Detail"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(437, 152)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(359, 152)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(75, 23)
        Me.btnChange.TabIndex = 3
        Me.btnChange.Text = "Change"
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(282, 152)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 2
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'PuDetailGridView
        '
        Me.PuDetailGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PuDetailGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PuDetailGridView.Location = New System.Drawing.Point(6, 3)
        Me.PuDetailGridView.Name = "PuDetailGridView"
        Me.PuDetailGridView.Size = New System.Drawing.Size(507, 149)
        Me.PuDetailGridView.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnRLI)
        Me.TabPage2.Controls.Add(Me.InvRecGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(517, 177)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Inventory Receiving"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnRLI
        '
        Me.btnRLI.Location = New System.Drawing.Point(398, 151)
        Me.btnRLI.Name = "btnRLI"
        Me.btnRLI.Size = New System.Drawing.Size(114, 23)
        Me.btnRLI.TabIndex = 2
        Me.btnRLI.Text = "Receive Line Item"
        Me.btnRLI.UseVisualStyleBackColor = True
        '
        'InvRecGridView
        '
        Me.InvRecGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InvRecGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvRecGridView.Location = New System.Drawing.Point(5, 4)
        Me.InvRecGridView.Name = "InvRecGridView"
        Me.InvRecGridView.Size = New System.Drawing.Size(507, 144)
        Me.InvRecGridView.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(517, 177)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Payment Information"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Notes"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Payment Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Payment Type"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(113, 73)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(367, 85)
        Me.TextBox6.TabIndex = 6
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(113, 47)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(373, 341)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(450, 341)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lbItem
        '
        Me.lbItem.AutoSize = True
        Me.lbItem.Location = New System.Drawing.Point(226, 348)
        Me.lbItem.Name = "lbItem"
        Me.lbItem.Size = New System.Drawing.Size(39, 13)
        Me.lbItem.TabIndex = 15
        Me.lbItem.Text = "Label9"
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'LbDetailId
        '
        Me.LbDetailId.AutoSize = True
        Me.LbDetailId.Location = New System.Drawing.Point(142, 348)
        Me.LbDetailId.Name = "LbDetailId"
        Me.LbDetailId.Size = New System.Drawing.Size(46, 13)
        Me.LbDetailId.TabIndex = 16
        Me.LbDetailId.Text = "LbDetail"
        '
        'AddPurchaseOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 370)
        Me.Controls.Add(Me.LbDetailId)
        Me.Controls.Add(Me.lbItem)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtSubmited)
        Me.Controls.Add(Me.CboCrBy)
        Me.Controls.Add(Me.CboVendor)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddPurchaseOrder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Purchase Order"
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatastoreDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PuDetailGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.InvRecGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CboVendor As System.Windows.Forms.ComboBox
    Friend WithEvents CboCrBy As System.Windows.Forms.ComboBox
    Friend WithEvents txtSubmited As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PuDetailGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents InvRecGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LbId As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnRLI As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lbItem As System.Windows.Forms.Label
    Friend WithEvents DatastoreDataSet5 As QuataTia.DatastoreDataSet5
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As QuataTia.DatastoreDataSet5TableAdapters.VendorTableAdapter
    Friend WithEvents txtExpctDeliv As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtCreat As System.Windows.Forms.DateTimePicker
    Friend WithEvents LbDetailId As System.Windows.Forms.Label
End Class
