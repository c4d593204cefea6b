<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Modify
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Modify))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnChangeqty = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnRemoved = New System.Windows.Forms.Button
        Me.btnDelay = New System.Windows.Forms.Button
        Me.btnNoKit = New System.Windows.Forms.Button
        Me.btnPrice = New System.Windows.Forms.Button
        Me.btnAppDict = New System.Windows.Forms.Button
        Me.btnHalfDict = New System.Windows.Forms.Button
        Me.btnFullDisct = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(9, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(408, 375)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select from each group"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Extra Price"
        Me.Column2.Name = "Column2"
        '
        'btnChangeqty
        '
        Me.btnChangeqty.BackColor = System.Drawing.Color.Olive
        Me.btnChangeqty.FlatAppearance.BorderSize = 0
        Me.btnChangeqty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeqty.ForeColor = System.Drawing.Color.White
        Me.btnChangeqty.Location = New System.Drawing.Point(426, 12)
        Me.btnChangeqty.Name = "btnChangeqty"
        Me.btnChangeqty.Size = New System.Drawing.Size(102, 40)
        Me.btnChangeqty.TabIndex = 1
        Me.btnChangeqty.Text = "Change Qty"
        Me.btnChangeqty.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Green
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(534, 14)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(116, 76)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Crimson
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(534, 96)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(116, 76)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(534, 178)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 76)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Unmarked All"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btnRemoved
        '
        Me.btnRemoved.BackColor = System.Drawing.Color.Olive
        Me.btnRemoved.FlatAppearance.BorderSize = 0
        Me.btnRemoved.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoved.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoved.ForeColor = System.Drawing.Color.White
        Me.btnRemoved.Location = New System.Drawing.Point(534, 260)
        Me.btnRemoved.Name = "btnRemoved"
        Me.btnRemoved.Size = New System.Drawing.Size(116, 76)
        Me.btnRemoved.TabIndex = 5
        Me.btnRemoved.Text = "Removed"
        Me.btnRemoved.UseVisualStyleBackColor = False
        '
        'btnDelay
        '
        Me.btnDelay.BackColor = System.Drawing.Color.Olive
        Me.btnDelay.FlatAppearance.BorderSize = 0
        Me.btnDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelay.ForeColor = System.Drawing.Color.White
        Me.btnDelay.Location = New System.Drawing.Point(426, 56)
        Me.btnDelay.Name = "btnDelay"
        Me.btnDelay.Size = New System.Drawing.Size(102, 49)
        Me.btnDelay.TabIndex = 6
        Me.btnDelay.Text = "Change Delay"
        Me.btnDelay.UseVisualStyleBackColor = False
        '
        'btnNoKit
        '
        Me.btnNoKit.BackColor = System.Drawing.Color.Olive
        Me.btnNoKit.FlatAppearance.BorderSize = 0
        Me.btnNoKit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoKit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoKit.ForeColor = System.Drawing.Color.White
        Me.btnNoKit.Location = New System.Drawing.Point(426, 108)
        Me.btnNoKit.Name = "btnNoKit"
        Me.btnNoKit.Size = New System.Drawing.Size(102, 40)
        Me.btnNoKit.TabIndex = 7
        Me.btnNoKit.Text = "No Kitchen Drop"
        Me.btnNoKit.UseVisualStyleBackColor = False
        '
        'btnPrice
        '
        Me.btnPrice.BackColor = System.Drawing.Color.Olive
        Me.btnPrice.FlatAppearance.BorderSize = 0
        Me.btnPrice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrice.ForeColor = System.Drawing.Color.White
        Me.btnPrice.Location = New System.Drawing.Point(426, 153)
        Me.btnPrice.Name = "btnPrice"
        Me.btnPrice.Size = New System.Drawing.Size(102, 43)
        Me.btnPrice.TabIndex = 8
        Me.btnPrice.Text = "Modify Price"
        Me.btnPrice.UseVisualStyleBackColor = False
        '
        'btnAppDict
        '
        Me.btnAppDict.BackColor = System.Drawing.Color.Olive
        Me.btnAppDict.FlatAppearance.BorderSize = 0
        Me.btnAppDict.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppDict.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppDict.ForeColor = System.Drawing.Color.White
        Me.btnAppDict.Location = New System.Drawing.Point(426, 199)
        Me.btnAppDict.Name = "btnAppDict"
        Me.btnAppDict.Size = New System.Drawing.Size(102, 46)
        Me.btnAppDict.TabIndex = 9
        Me.btnAppDict.Text = "Apply Discount"
        Me.btnAppDict.UseVisualStyleBackColor = False
        '
        'btnHalfDict
        '
        Me.btnHalfDict.BackColor = System.Drawing.Color.Olive
        Me.btnHalfDict.FlatAppearance.BorderSize = 0
        Me.btnHalfDict.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHalfDict.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHalfDict.ForeColor = System.Drawing.Color.White
        Me.btnHalfDict.Location = New System.Drawing.Point(426, 248)
        Me.btnHalfDict.Name = "btnHalfDict"
        Me.btnHalfDict.Size = New System.Drawing.Size(102, 40)
        Me.btnHalfDict.TabIndex = 10
        Me.btnHalfDict.Text = "Dicount 1/2"
        Me.btnHalfDict.UseVisualStyleBackColor = False
        '
        'btnFullDisct
        '
        Me.btnFullDisct.BackColor = System.Drawing.Color.Olive
        Me.btnFullDisct.FlatAppearance.BorderSize = 0
        Me.btnFullDisct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFullDisct.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFullDisct.ForeColor = System.Drawing.Color.White
        Me.btnFullDisct.Location = New System.Drawing.Point(426, 292)
        Me.btnFullDisct.Name = "btnFullDisct"
        Me.btnFullDisct.Size = New System.Drawing.Size(102, 44)
        Me.btnFullDisct.TabIndex = 11
        Me.btnFullDisct.Text = "Full Discount"
        Me.btnFullDisct.UseVisualStyleBackColor = False
        '
        'Modify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 399)
        Me.Controls.Add(Me.btnFullDisct)
        Me.Controls.Add(Me.btnHalfDict)
        Me.Controls.Add(Me.btnAppDict)
        Me.Controls.Add(Me.btnPrice)
        Me.Controls.Add(Me.btnNoKit)
        Me.Controls.Add(Me.btnDelay)
        Me.Controls.Add(Me.btnRemoved)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnChangeqty)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Modify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modify"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnChangeqty As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnRemoved As System.Windows.Forms.Button
    Friend WithEvents btnDelay As System.Windows.Forms.Button
    Friend WithEvents btnNoKit As System.Windows.Forms.Button
    Friend WithEvents btnPrice As System.Windows.Forms.Button
    Friend WithEvents btnAppDict As System.Windows.Forms.Button
    Friend WithEvents btnHalfDict As System.Windows.Forms.Button
    Friend WithEvents btnFullDisct As System.Windows.Forms.Button
End Class
