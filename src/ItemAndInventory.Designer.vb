<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemAndInventory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemAndInventory))
        Me.btnCateMenu = New System.Windows.Forms.Button
        Me.ItemListGridView = New System.Windows.Forms.DataGridView
        Me.ItemPriceListTableAdapter = New QuataTia.DatastoreDataSet2TableAdapters.ItemPriceListTableAdapter
        Me.SubcategoryTableAdapter = New QuataTia.DatastoreDataSet2TableAdapters.subcategoryTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.btnChange = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.CboCateg = New System.Windows.Forms.ComboBox
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatastoreDataSet6 = New QuataTia.DatastoreDataSet6
        Me.ItemTableAdapter = New QuataTia.DatastoreDataSet6TableAdapters.ItemTableAdapter
        Me.txtTotalItem = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.EditGridView = New System.Windows.Forms.DataGridView
        Me.txtItemId = New System.Windows.Forms.TextBox
        Me.ItemPriceListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubcategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvGridView = New System.Windows.Forms.DataGridView
        Me.txtItemDetail = New System.Windows.Forms.TextBox
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.Description = New System.Windows.Forms.ColumnHeader
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCategory = New System.Windows.Forms.TextBox
        Me.txtAccCode = New System.Windows.Forms.TextBox
        Me.txtItemStatus = New System.Windows.Forms.TextBox
        Me.txtItemName = New System.Windows.Forms.TextBox
        CType(Me.ItemListGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatastoreDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemPriceListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubcategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCateMenu
        '
        Me.btnCateMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCateMenu.Location = New System.Drawing.Point(629, 419)
        Me.btnCateMenu.Name = "btnCateMenu"
        Me.btnCateMenu.Size = New System.Drawing.Size(105, 59)
        Me.btnCateMenu.TabIndex = 1
        Me.btnCateMenu.Text = "Category and Menu"
        Me.btnCateMenu.UseVisualStyleBackColor = True
        '
        'ItemListGridView
        '
        Me.ItemListGridView.AllowUserToAddRows = False
        Me.ItemListGridView.AllowUserToDeleteRows = False
        Me.ItemListGridView.AllowUserToResizeColumns = False
        Me.ItemListGridView.AllowUserToResizeRows = False
        Me.ItemListGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ItemListGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemListGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.ItemListGridView.Location = New System.Drawing.Point(9, 31)
        Me.ItemListGridView.MultiSelect = False
        Me.ItemListGridView.Name = "ItemListGridView"
        Me.ItemListGridView.ReadOnly = True
        Me.ItemListGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemListGridView.Size = New System.Drawing.Size(614, 351)
        Me.ItemListGridView.StandardTab = True
        Me.ItemListGridView.TabIndex = 53
        '
        'ItemPriceListTableAdapter
        '
        Me.ItemPriceListTableAdapter.ClearBeforeFill = True
        '
        'SubcategoryTableAdapter
        '
        Me.SubcategoryTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(740, 419)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 59)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Outlet Identification"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(629, 484)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 59)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Unit Measures"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(740, 484)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 59)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Time Table"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsert.Location = New System.Drawing.Point(389, 383)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(82, 24)
        Me.btnInsert.TabIndex = 5
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnChange
        '
        Me.btnChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChange.Location = New System.Drawing.Point(472, 384)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(75, 23)
        Me.btnChange.TabIndex = 6
        Me.btnChange.Text = "Change"
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(547, 384)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'CboCateg
        '
        Me.CboCateg.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ItemBindingSource, "SubCategoryID", True))
        Me.CboCateg.DisplayMember = "SubCategoryID"
        Me.CboCateg.FormattingEnabled = True
        Me.CboCateg.Location = New System.Drawing.Point(9, 386)
        Me.CboCateg.Name = "CboCateg"
        Me.CboCateg.Size = New System.Drawing.Size(146, 21)
        Me.CboCateg.TabIndex = 8
        Me.CboCateg.ValueMember = "SubCategoryID"
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DatastoreDataSet6
        '
        'DatastoreDataSet6
        '
        Me.DatastoreDataSet6.DataSetName = "DatastoreDataSet6"
        Me.DatastoreDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'txtTotalItem
        '
        Me.txtTotalItem.BackColor = System.Drawing.Color.DarkRed
        Me.txtTotalItem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalItem.ForeColor = System.Drawing.SystemColors.Window
        Me.txtTotalItem.Location = New System.Drawing.Point(125, 7)
        Me.txtTotalItem.Name = "txtTotalItem"
        Me.txtTotalItem.Size = New System.Drawing.Size(100, 13)
        Me.txtTotalItem.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.DarkRed
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(17, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Item Information -"
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.DarkRed
        Me.ListView1.Location = New System.Drawing.Point(9, 5)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(614, 20)
        Me.ListView1.TabIndex = 11
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'EditGridView
        '
        Me.EditGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EditGridView.Location = New System.Drawing.Point(629, 386)
        Me.EditGridView.Name = "EditGridView"
        Me.EditGridView.Size = New System.Drawing.Size(201, 27)
        Me.EditGridView.TabIndex = 12
        Me.EditGridView.Visible = False
        '
        'txtItemId
        '
        Me.txtItemId.Location = New System.Drawing.Point(205, 386)
        Me.txtItemId.Name = "txtItemId"
        Me.txtItemId.Size = New System.Drawing.Size(100, 20)
        Me.txtItemId.TabIndex = 13
        Me.txtItemId.Visible = False
        '
        'InvGridView
        '
        Me.InvGridView.BackgroundColor = System.Drawing.Color.DarkSeaGreen
        Me.InvGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvGridView.GridColor = System.Drawing.SystemColors.InactiveCaption
        Me.InvGridView.Location = New System.Drawing.Point(9, 493)
        Me.InvGridView.Name = "InvGridView"
        Me.InvGridView.Size = New System.Drawing.Size(387, 60)
        Me.InvGridView.TabIndex = 39
        '
        'txtItemDetail
        '
        Me.txtItemDetail.BackColor = System.Drawing.Color.IndianRed
        Me.txtItemDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtItemDetail.ForeColor = System.Drawing.Color.White
        Me.txtItemDetail.Location = New System.Drawing.Point(9, 410)
        Me.txtItemDetail.Name = "txtItemDetail"
        Me.txtItemDetail.Size = New System.Drawing.Size(613, 13)
        Me.txtItemDetail.TabIndex = 40
        Me.txtItemDetail.Text = "Item Detail Information - "
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Description})
        Me.ListView2.Location = New System.Drawing.Point(629, 31)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(227, 351)
        Me.ListView2.TabIndex = 41
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'Description
        '
        Me.Description.Text = "Description"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 431)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Category:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 454)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Account Code:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 476)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Item Status:"
        '
        'txtCategory
        '
        Me.txtCategory.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCategory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategory.Location = New System.Drawing.Point(129, 428)
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(100, 13)
        Me.txtCategory.TabIndex = 47
        '
        'txtAccCode
        '
        Me.txtAccCode.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.txtAccCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAccCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccCode.Location = New System.Drawing.Point(129, 451)
        Me.txtAccCode.Name = "txtAccCode"
        Me.txtAccCode.Size = New System.Drawing.Size(100, 13)
        Me.txtAccCode.TabIndex = 48
        '
        'txtItemStatus
        '
        Me.txtItemStatus.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.txtItemStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtItemStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemStatus.Location = New System.Drawing.Point(129, 474)
        Me.txtItemStatus.Name = "txtItemStatus"
        Me.txtItemStatus.Size = New System.Drawing.Size(100, 13)
        Me.txtItemStatus.TabIndex = 49
        '
        'txtItemName
        '
        Me.txtItemName.BackColor = System.Drawing.Color.IndianRed
        Me.txtItemName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtItemName.ForeColor = System.Drawing.Color.White
        Me.txtItemName.Location = New System.Drawing.Point(149, 410)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(100, 13)
        Me.txtItemName.TabIndex = 52
        '
        'ItemAndInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(860, 555)
        Me.Controls.Add(Me.txtItemName)
        Me.Controls.Add(Me.txtItemStatus)
        Me.Controls.Add(Me.txtAccCode)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.txtItemDetail)
        Me.Controls.Add(Me.InvGridView)
        Me.Controls.Add(Me.txtItemId)
        Me.Controls.Add(Me.EditGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTotalItem)
        Me.Controls.Add(Me.CboCateg)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCateMenu)
        Me.Controls.Add(Me.ItemListGridView)
        Me.Controls.Add(Me.ListView1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ItemAndInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Item and Inventory"
        CType(Me.ItemListGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatastoreDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemPriceListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubcategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ItemListGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnCateMenu As System.Windows.Forms.Button
    Friend WithEvents ItemPriceListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemPriceListTableAdapter As QuataTia.DatastoreDataSet2TableAdapters.ItemPriceListTableAdapter
    Friend WithEvents SubcategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubcategoryTableAdapter As QuataTia.DatastoreDataSet2TableAdapters.subcategoryTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents CboCateg As System.Windows.Forms.ComboBox
    Friend WithEvents DatastoreDataSet6 As QuataTia.DatastoreDataSet6
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTableAdapter As QuataTia.DatastoreDataSet6TableAdapters.ItemTableAdapter
    Friend WithEvents txtTotalItem As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents EditGridView As System.Windows.Forms.DataGridView
    Friend WithEvents txtItemId As System.Windows.Forms.TextBox
    Friend WithEvents InvGridView As System.Windows.Forms.DataGridView
    Friend WithEvents txtItemDetail As System.Windows.Forms.TextBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Description As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCategory As System.Windows.Forms.TextBox
    Friend WithEvents txtAccCode As System.Windows.Forms.TextBox
    Friend WithEvents txtItemStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
End Class
