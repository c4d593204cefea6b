Partial Class POS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POS))
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.txtScan = New System.Windows.Forms.TextBox
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ItemGridView = New System.Windows.Forms.DataGridView
        Me.txtCash = New System.Windows.Forms.TextBox
        Me.txtRateID = New System.Windows.Forms.TextBox
        Me.txtTransID = New System.Windows.Forms.TextBox
        Me.txtMinus = New System.Windows.Forms.TextBox
        Me.txtDiscount = New System.Windows.Forms.TextBox
        Me.txtVoid = New System.Windows.Forms.TextBox
        Me.txtDiscountAmount = New System.Windows.Forms.TextBox
        Me.txtReceiptNo = New System.Windows.Forms.TextBox
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.txtVoidCash = New System.Windows.Forms.TextBox
        Me.txtOrder = New System.Windows.Forms.TextBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.txtSubTotal = New System.Windows.Forms.TextBox
        Me.txtTableNo = New System.Windows.Forms.TextBox
        Me.txtTotalDue = New System.Windows.Forms.TextBox
        Me.txtTendered = New System.Windows.Forms.TextBox
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.txtTaxTotal = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ReceiptGridView = New System.Windows.Forms.DataGridView
        Me.txtHoldStatus = New System.Windows.Forms.TextBox
        Me.txtSalesStatus = New System.Windows.Forms.TextBox
        Me.ChHoldGridView = New System.Windows.Forms.DataGridView
        Me.txtPayCon = New System.Windows.Forms.TextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintForm1 = New System.Windows.Forms.PrintDialog
        Me.txtLoc = New System.Windows.Forms.TextBox
        Me.txtPrint = New System.Windows.Forms.TextBox
        Me.txtVoidReason = New System.Windows.Forms.TextBox
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.txtAccCode = New System.Windows.Forms.TextBox
        Me.txtpostPrint = New System.Windows.Forms.TextBox
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.lbPage = New System.Windows.Forms.Label
        Me.txtItem = New System.Windows.Forms.Label
        Me.txtPrinterN = New System.Windows.Forms.TextBox
        Me.lbScan = New System.Windows.Forms.Label
        Me.Button32 = New System.Windows.Forms.Button
        Me.lbItem = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbScanItem = New System.Windows.Forms.Label
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        CType(Me.ItemGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChHoldGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button29.Location = New System.Drawing.Point(11, 373)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(76, 68)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "Select Server"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button30.Location = New System.Drawing.Point(129, 447)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(112, 68)
        Me.Button30.TabIndex = 31
        Me.Button30.Text = "Location Control Box"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button31.Location = New System.Drawing.Point(11, 447)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(112, 68)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "Print Receipt Detail"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button36.Location = New System.Drawing.Point(129, 315)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(112, 45)
        Me.Button36.TabIndex = 37
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button37.Location = New System.Drawing.Point(11, 315)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(112, 45)
        Me.Button37.TabIndex = 36
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button38.Location = New System.Drawing.Point(129, 264)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(112, 45)
        Me.Button38.TabIndex = 35
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button39.Location = New System.Drawing.Point(11, 264)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(112, 45)
        Me.Button39.TabIndex = 34
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button40.Location = New System.Drawing.Point(129, 213)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(112, 45)
        Me.Button40.TabIndex = 33
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button41.Location = New System.Drawing.Point(11, 213)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(112, 45)
        Me.Button41.TabIndex = 32
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.DarkGreen
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button48.Location = New System.Drawing.Point(474, 338)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(140, 54)
        Me.Button48.TabIndex = 48
        Me.Button48.Text = "Hold"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.DarkGreen
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button49.Location = New System.Drawing.Point(474, 407)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(140, 65)
        Me.Button49.TabIndex = 49
        Me.Button49.Text = "Payment/Receipt"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Sienna
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button50.Location = New System.Drawing.Point(474, 478)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(140, 55)
        Me.Button50.TabIndex = 50
        Me.Button50.Text = "Log Off"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Coral
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button51.Location = New System.Drawing.Point(474, 284)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(140, 51)
        Me.Button51.TabIndex = 51
        Me.Button51.Text = "Other Modification"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'txtScan
        '
        Me.txtScan.Location = New System.Drawing.Point(64, 12)
        Me.txtScan.Name = "txtScan"
        Me.txtScan.Size = New System.Drawing.Size(174, 20)
        Me.txtScan.TabIndex = 52
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.ForestGreen
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button52.Location = New System.Drawing.Point(64, 38)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(97, 32)
        Me.Button52.TabIndex = 54
        Me.Button52.Text = "Scan Item"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Olive
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button53.Location = New System.Drawing.Point(387, 447)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(79, 48)
        Me.Button53.TabIndex = 55
        Me.Button53.Text = "Qty:"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Brown
        Me.Button54.Enabled = False
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button54.Location = New System.Drawing.Point(368, 594)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(112, 32)
        Me.Button54.TabIndex = 62
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Brown
        Me.Button55.Enabled = False
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button55.Location = New System.Drawing.Point(250, 594)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(112, 32)
        Me.Button55.TabIndex = 61
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Brown
        Me.Button56.Enabled = False
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button56.Location = New System.Drawing.Point(132, 594)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(112, 32)
        Me.Button56.TabIndex = 60
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Brown
        Me.Button57.Enabled = False
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button57.Location = New System.Drawing.Point(368, 556)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(112, 32)
        Me.Button57.TabIndex = 59
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Brown
        Me.Button58.Enabled = False
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button58.Location = New System.Drawing.Point(250, 556)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(112, 32)
        Me.Button58.TabIndex = 58
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Brown
        Me.Button59.Enabled = False
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button59.Location = New System.Drawing.Point(132, 556)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(112, 32)
        Me.Button59.TabIndex = 57
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Brown
        Me.Button60.Enabled = False
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button60.Location = New System.Drawing.Point(722, 594)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(112, 32)
        Me.Button60.TabIndex = 68
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Brown
        Me.Button61.Enabled = False
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button61.Location = New System.Drawing.Point(604, 594)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(112, 32)
        Me.Button61.TabIndex = 67
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Brown
        Me.Button62.Enabled = False
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button62.Location = New System.Drawing.Point(486, 594)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(112, 32)
        Me.Button62.TabIndex = 66
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Brown
        Me.Button63.Enabled = False
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button63.Location = New System.Drawing.Point(722, 556)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(112, 32)
        Me.Button63.TabIndex = 65
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Brown
        Me.Button64.Enabled = False
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button64.Location = New System.Drawing.Point(604, 556)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(112, 32)
        Me.Button64.TabIndex = 64
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Brown
        Me.Button65.Enabled = False
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button65.Location = New System.Drawing.Point(486, 556)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(112, 32)
        Me.Button65.TabIndex = 63
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button68.Location = New System.Drawing.Point(250, 447)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(134, 48)
        Me.Button68.TabIndex = 71
        Me.Button68.Text = "End Current Transaction"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 17)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Identification"
        '
        'ItemGridView
        '
        Me.ItemGridView.AllowDrop = True
        Me.ItemGridView.AllowUserToAddRows = False
        Me.ItemGridView.AllowUserToDeleteRows = False
        Me.ItemGridView.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.ItemGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemGridView.GridColor = System.Drawing.Color.Silver
        Me.ItemGridView.Location = New System.Drawing.Point(250, 7)
        Me.ItemGridView.MultiSelect = False
        Me.ItemGridView.Name = "ItemGridView"
        Me.ItemGridView.ReadOnly = True
        Me.ItemGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemGridView.ShowEditingIcon = False
        Me.ItemGridView.Size = New System.Drawing.Size(364, 272)
        Me.ItemGridView.StandardTab = True
        Me.ItemGridView.TabIndex = 75
        '
        'txtCash
        '
        Me.txtCash.Location = New System.Drawing.Point(70, 490)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(43, 20)
        Me.txtCash.TabIndex = 76
        Me.txtCash.Tag = "a"
        Me.txtCash.Text = "Cash"
        Me.txtCash.Visible = False
        '
        'txtRateID
        '
        Me.txtRateID.Location = New System.Drawing.Point(70, 513)
        Me.txtRateID.Name = "txtRateID"
        Me.txtRateID.Size = New System.Drawing.Size(43, 20)
        Me.txtRateID.TabIndex = 77
        Me.txtRateID.Visible = False
        '
        'txtTransID
        '
        Me.txtTransID.AllowDrop = True
        Me.txtTransID.Location = New System.Drawing.Point(119, 513)
        Me.txtTransID.Name = "txtTransID"
        Me.txtTransID.Size = New System.Drawing.Size(29, 20)
        Me.txtTransID.TabIndex = 78
        Me.txtTransID.Visible = False
        '
        'txtMinus
        '
        Me.txtMinus.Location = New System.Drawing.Point(119, 490)
        Me.txtMinus.Name = "txtMinus"
        Me.txtMinus.Size = New System.Drawing.Size(29, 20)
        Me.txtMinus.TabIndex = 79
        Me.txtMinus.Text = "-"
        Me.txtMinus.Visible = False
        '
        'txtDiscount
        '
        Me.txtDiscount.Location = New System.Drawing.Point(1, 490)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(63, 20)
        Me.txtDiscount.TabIndex = 80
        Me.txtDiscount.Tag = "0"
        Me.txtDiscount.Visible = False
        '
        'txtVoid
        '
        Me.txtVoid.Location = New System.Drawing.Point(154, 490)
        Me.txtVoid.Name = "txtVoid"
        Me.txtVoid.Size = New System.Drawing.Size(39, 20)
        Me.txtVoid.TabIndex = 81
        Me.txtVoid.Text = "Void"
        Me.txtVoid.Visible = False
        '
        'txtDiscountAmount
        '
        Me.txtDiscountAmount.Location = New System.Drawing.Point(1, 513)
        Me.txtDiscountAmount.Name = "txtDiscountAmount"
        Me.txtDiscountAmount.Size = New System.Drawing.Size(63, 20)
        Me.txtDiscountAmount.TabIndex = 82
        Me.txtDiscountAmount.Tag = "0"
        Me.txtDiscountAmount.Visible = False
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.BackColor = System.Drawing.Color.DarkGreen
        Me.txtReceiptNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReceiptNo.ForeColor = System.Drawing.Color.White
        Me.txtReceiptNo.Location = New System.Drawing.Point(535, 392)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.Size = New System.Drawing.Size(79, 13)
        Me.txtReceiptNo.TabIndex = 83
        '
        'txtQty
        '
        Me.txtQty.BackColor = System.Drawing.Color.Olive
        Me.txtQty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtQty.Location = New System.Drawing.Point(441, 460)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(25, 20)
        Me.txtQty.TabIndex = 84
        Me.txtQty.Tag = "1"
        Me.txtQty.Text = "1"
        '
        'txtVoidCash
        '
        Me.txtVoidCash.Location = New System.Drawing.Point(199, 490)
        Me.txtVoidCash.Name = "txtVoidCash"
        Me.txtVoidCash.Size = New System.Drawing.Size(32, 20)
        Me.txtVoidCash.TabIndex = 85
        Me.txtVoidCash.Text = "0"
        Me.txtVoidCash.Visible = False
        '
        'txtOrder
        '
        Me.txtOrder.Location = New System.Drawing.Point(154, 513)
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.Size = New System.Drawing.Size(39, 20)
        Me.txtOrder.TabIndex = 86
        Me.txtOrder.Text = "Order"
        Me.txtOrder.Visible = False
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(250, 283)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(218, 160)
        Me.ListView1.TabIndex = 87
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'txtSubTotal
        '
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Location = New System.Drawing.Point(366, 286)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New System.Drawing.Size(100, 16)
        Me.txtSubTotal.TabIndex = 88
        Me.txtSubTotal.Text = "0.00"
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTableNo
        '
        Me.txtTableNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTableNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTableNo.Location = New System.Drawing.Point(367, 420)
        Me.txtTableNo.Name = "txtTableNo"
        Me.txtTableNo.Size = New System.Drawing.Size(100, 16)
        Me.txtTableNo.TabIndex = 89
        '
        'txtTotalDue
        '
        Me.txtTotalDue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDue.Location = New System.Drawing.Point(366, 387)
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.Size = New System.Drawing.Size(100, 16)
        Me.txtTotalDue.TabIndex = 90
        Me.txtTotalDue.Text = "0.00"
        Me.txtTotalDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTendered
        '
        Me.txtTendered.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTendered.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTendered.Location = New System.Drawing.Point(367, 360)
        Me.txtTendered.Name = "txtTendered"
        Me.txtTendered.Size = New System.Drawing.Size(100, 16)
        Me.txtTendered.TabIndex = 91
        Me.txtTendered.Text = "0.00"
        Me.txtTendered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(367, 338)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(99, 16)
        Me.txtTotal.TabIndex = 92
        Me.txtTotal.Text = "0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTaxTotal
        '
        Me.txtTaxTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxTotal.Location = New System.Drawing.Point(366, 312)
        Me.txtTaxTotal.Name = "txtTaxTotal"
        Me.txtTaxTotal.Size = New System.Drawing.Size(100, 16)
        Me.txtTaxTotal.TabIndex = 93
        Me.txtTaxTotal.Text = "0.00"
        Me.txtTaxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(268, 286)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 17)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Sub Total"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(268, 314)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 17)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Tax Total"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(268, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Total"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(268, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 17)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "Tendered"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(269, 383)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 17)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Total Due"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(269, 412)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 17)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "Table No"
        '
        'ReceiptGridView
        '
        Me.ReceiptGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReceiptGridView.Location = New System.Drawing.Point(754, 556)
        Me.ReceiptGridView.Name = "ReceiptGridView"
        Me.ReceiptGridView.Size = New System.Drawing.Size(54, 18)
        Me.ReceiptGridView.TabIndex = 100
        Me.ReceiptGridView.Visible = False
        '
        'txtHoldStatus
        '
        Me.txtHoldStatus.Location = New System.Drawing.Point(237, 490)
        Me.txtHoldStatus.Name = "txtHoldStatus"
        Me.txtHoldStatus.Size = New System.Drawing.Size(54, 20)
        Me.txtHoldStatus.TabIndex = 106
        Me.txtHoldStatus.Text = "Hold"
        Me.txtHoldStatus.Visible = False
        '
        'txtSalesStatus
        '
        Me.txtSalesStatus.Location = New System.Drawing.Point(247, 513)
        Me.txtSalesStatus.Name = "txtSalesStatus"
        Me.txtSalesStatus.Size = New System.Drawing.Size(56, 20)
        Me.txtSalesStatus.TabIndex = 107
        Me.txtSalesStatus.Text = "Sold"
        Me.txtSalesStatus.Visible = False
        '
        'ChHoldGridView
        '
        Me.ChHoldGridView.AllowUserToAddRows = False
        Me.ChHoldGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChHoldGridView.Location = New System.Drawing.Point(618, 556)
        Me.ChHoldGridView.Name = "ChHoldGridView"
        Me.ChHoldGridView.Size = New System.Drawing.Size(130, 20)
        Me.ChHoldGridView.TabIndex = 108
        Me.ChHoldGridView.Visible = False
        '
        'txtPayCon
        '
        Me.txtPayCon.Location = New System.Drawing.Point(293, 490)
        Me.txtPayCon.Name = "txtPayCon"
        Me.txtPayCon.Size = New System.Drawing.Size(55, 20)
        Me.txtPayCon.TabIndex = 110
        Me.txtPayCon.Visible = False
        '
        'PrintForm1
        '
        Me.PrintForm1.UseEXDialog = True
        '
        'txtLoc
        '
        Me.txtLoc.BackColor = System.Drawing.Color.NavajoWhite
        Me.txtLoc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLoc.Location = New System.Drawing.Point(129, 196)
        Me.txtLoc.Name = "txtLoc"
        Me.txtLoc.Size = New System.Drawing.Size(112, 13)
        Me.txtLoc.TabIndex = 111
        '
        'txtPrint
        '
        Me.txtPrint.Location = New System.Drawing.Point(197, 513)
        Me.txtPrint.Name = "txtPrint"
        Me.txtPrint.Size = New System.Drawing.Size(48, 20)
        Me.txtPrint.TabIndex = 112
        Me.txtPrint.Visible = False
        '
        'txtVoidReason
        '
        Me.txtVoidReason.Location = New System.Drawing.Point(305, 513)
        Me.txtVoidReason.Name = "txtVoidReason"
        Me.txtVoidReason.Size = New System.Drawing.Size(60, 20)
        Me.txtVoidReason.TabIndex = 113
        Me.txtVoidReason.Visible = False
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(898, 534)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(70, 20)
        Me.txtPrice.TabIndex = 114
        Me.txtPrice.Visible = False
        '
        'txtAccCode
        '
        Me.txtAccCode.Location = New System.Drawing.Point(305, 534)
        Me.txtAccCode.Name = "txtAccCode"
        Me.txtAccCode.Size = New System.Drawing.Size(43, 20)
        Me.txtAccCode.TabIndex = 115
        Me.txtAccCode.Visible = False
        '
        'txtpostPrint
        '
        Me.txtpostPrint.Location = New System.Drawing.Point(813, 534)
        Me.txtpostPrint.Name = "txtpostPrint"
        Me.txtpostPrint.Size = New System.Drawing.Size(69, 20)
        Me.txtpostPrint.TabIndex = 116
        Me.txtpostPrint.Text = "Printed"
        Me.txtpostPrint.Visible = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.DimGray
        Me.Button72.FlatAppearance.BorderSize = 0
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button72.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button72.Location = New System.Drawing.Point(813, 502)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(34, 32)
        Me.Button72.TabIndex = 188
        Me.Button72.Text = ">"
        Me.Button72.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.DimGray
        Me.Button71.FlatAppearance.BorderSize = 0
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button71.Location = New System.Drawing.Point(771, 502)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(36, 32)
        Me.Button71.TabIndex = 187
        Me.Button71.Text = "|"
        Me.Button71.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.DimGray
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button45.Location = New System.Drawing.Point(853, 501)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(112, 32)
        Me.Button45.TabIndex = 186
        Me.Button45.Text = "Current Item"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.DimGray
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button46.Location = New System.Drawing.Point(736, 501)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(29, 32)
        Me.Button46.TabIndex = 185
        Me.Button46.Text = "<"
        Me.Button46.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.DimGray
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button47.Location = New System.Drawing.Point(618, 501)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(112, 32)
        Me.Button47.TabIndex = 184
        Me.Button47.Text = "Item Option"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button42.Location = New System.Drawing.Point(856, 420)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(112, 65)
        Me.Button42.TabIndex = 183
        Me.Button42.Text = "Remove"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button43.Location = New System.Drawing.Point(738, 420)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(112, 65)
        Me.Button43.TabIndex = 182
        Me.Button43.Text = "Modify"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button25.Location = New System.Drawing.Point(856, 376)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(112, 42)
        Me.Button25.TabIndex = 180
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button26.Location = New System.Drawing.Point(738, 376)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(112, 42)
        Me.Button26.TabIndex = 179
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button27.Location = New System.Drawing.Point(620, 376)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(112, 42)
        Me.Button27.TabIndex = 178
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button22.Location = New System.Drawing.Point(856, 330)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(112, 42)
        Me.Button22.TabIndex = 177
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button23.Location = New System.Drawing.Point(738, 330)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(112, 42)
        Me.Button23.TabIndex = 176
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button24.Location = New System.Drawing.Point(620, 330)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(112, 42)
        Me.Button24.TabIndex = 175
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button19.Location = New System.Drawing.Point(856, 284)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(112, 42)
        Me.Button19.TabIndex = 174
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button20.Location = New System.Drawing.Point(738, 284)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(112, 42)
        Me.Button20.TabIndex = 173
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button21.Location = New System.Drawing.Point(620, 284)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(112, 42)
        Me.Button21.TabIndex = 172
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button16.Location = New System.Drawing.Point(856, 238)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(112, 42)
        Me.Button16.TabIndex = 171
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button17.Location = New System.Drawing.Point(738, 238)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(112, 42)
        Me.Button17.TabIndex = 170
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button18.Location = New System.Drawing.Point(620, 238)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(112, 42)
        Me.Button18.TabIndex = 169
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button13.Location = New System.Drawing.Point(856, 192)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(112, 42)
        Me.Button13.TabIndex = 168
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button14.Location = New System.Drawing.Point(738, 192)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(112, 42)
        Me.Button14.TabIndex = 167
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button15.Location = New System.Drawing.Point(620, 192)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(112, 42)
        Me.Button15.TabIndex = 166
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button10.Location = New System.Drawing.Point(856, 146)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(112, 42)
        Me.Button10.TabIndex = 165
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button11.Location = New System.Drawing.Point(738, 146)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(112, 42)
        Me.Button11.TabIndex = 164
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button12.Location = New System.Drawing.Point(620, 146)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(112, 42)
        Me.Button12.TabIndex = 163
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button7.Location = New System.Drawing.Point(856, 100)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(112, 42)
        Me.Button7.TabIndex = 162
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button8.Location = New System.Drawing.Point(738, 100)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(112, 42)
        Me.Button8.TabIndex = 161
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button9.Location = New System.Drawing.Point(620, 100)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(112, 42)
        Me.Button9.TabIndex = 160
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button4.Location = New System.Drawing.Point(856, 54)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 42)
        Me.Button4.TabIndex = 159
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button5.Location = New System.Drawing.Point(738, 54)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 42)
        Me.Button5.TabIndex = 158
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button6.Location = New System.Drawing.Point(620, 54)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(112, 42)
        Me.Button6.TabIndex = 157
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button3.Location = New System.Drawing.Point(856, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 42)
        Me.Button3.TabIndex = 156
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button2.Location = New System.Drawing.Point(738, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 42)
        Me.Button2.TabIndex = 155
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(620, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 42)
        Me.Button1.TabIndex = 154
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button44.Location = New System.Drawing.Point(620, 419)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(112, 65)
        Me.Button44.TabIndex = 181
        Me.Button44.Text = "Menu Group"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'lbPage
        '
        Me.lbPage.AutoSize = True
        Me.lbPage.Location = New System.Drawing.Point(768, 533)
        Me.lbPage.Name = "lbPage"
        Me.lbPage.Size = New System.Drawing.Size(39, 13)
        Me.lbPage.TabIndex = 190
        Me.lbPage.Text = "Label9"
        '
        'txtItem
        '
        Me.txtItem.AutoSize = True
        Me.txtItem.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.txtItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtItem.Location = New System.Drawing.Point(620, 486)
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(33, 13)
        Me.txtItem.TabIndex = 191
        Me.txtItem.Text = "None"
        '
        'txtPrinterN
        '
        Me.txtPrinterN.Location = New System.Drawing.Point(400, 533)
        Me.txtPrinterN.Name = "txtPrinterN"
        Me.txtPrinterN.Size = New System.Drawing.Size(100, 20)
        Me.txtPrinterN.TabIndex = 192
        Me.txtPrinterN.Visible = False
        '
        'lbScan
        '
        Me.lbScan.AutoSize = True
        Me.lbScan.BackColor = System.Drawing.Color.SlateBlue
        Me.lbScan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbScan.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbScan.Location = New System.Drawing.Point(11, 13)
        Me.lbScan.Name = "lbScan"
        Me.lbScan.Size = New System.Drawing.Size(40, 17)
        Me.lbScan.TabIndex = 193
        Me.lbScan.Text = "Scan"
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(8, 88)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(233, 66)
        Me.Button32.TabIndex = 194
        Me.Button32.Text = "Enable To Scan"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'lbItem
        '
        Me.lbItem.AutoSize = True
        Me.lbItem.Location = New System.Drawing.Point(736, 486)
        Me.lbItem.Name = "lbItem"
        Me.lbItem.Size = New System.Drawing.Size(45, 13)
        Me.lbItem.TabIndex = 196
        Me.lbItem.Text = "Label20"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.DarkGreen
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(474, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 197
        Me.Label9.Text = "Recept No:"
        '
        'lbScanItem
        '
        Me.lbScanItem.AutoSize = True
        Me.lbScanItem.Location = New System.Drawing.Point(90, 72)
        Me.lbScanItem.Name = "lbScanItem"
        Me.lbScanItem.Size = New System.Drawing.Size(33, 13)
        Me.lbScanItem.TabIndex = 198
        Me.lbScanItem.Text = "None"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.ForestGreen
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button33.Location = New System.Drawing.Point(165, 38)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 32)
        Me.Button33.TabIndex = 199
        Me.Button33.Text = "LookUp"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Enabled = False
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Button28.Image = My.Resources.Resources.Tableicon
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.Location = New System.Drawing.Point(93, 373)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(148, 68)
        Me.Button28.TabIndex = 29
        Me.Button28.Text = "Choose Table"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button28.UseVisualStyleBackColor = False
        '
        'POS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(980, 637)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.lbScanItem)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbItem)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.lbScan)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.txtPrinterN)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.lbPage)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.txtpostPrint)
        Me.Controls.Add(Me.txtAccCode)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.txtVoidReason)
        Me.Controls.Add(Me.txtPrint)
        Me.Controls.Add(Me.txtLoc)
        Me.Controls.Add(Me.txtPayCon)
        Me.Controls.Add(Me.ChHoldGridView)
        Me.Controls.Add(Me.txtSalesStatus)
        Me.Controls.Add(Me.txtHoldStatus)
        Me.Controls.Add(Me.ReceiptGridView)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTaxTotal)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtTendered)
        Me.Controls.Add(Me.txtTotalDue)
        Me.Controls.Add(Me.txtTableNo)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.txtOrder)
        Me.Controls.Add(Me.txtVoidCash)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.txtDiscountAmount)
        Me.Controls.Add(Me.txtVoid)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.txtMinus)
        Me.Controls.Add(Me.txtTransID)
        Me.Controls.Add(Me.txtRateID)
        Me.Controls.Add(Me.txtCash)
        Me.Controls.Add(Me.ItemGridView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.txtScan)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button41)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "POS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS"
        CType(Me.ItemGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChHoldGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
