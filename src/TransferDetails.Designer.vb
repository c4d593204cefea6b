<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransferDetails))
        Me.PayGridView = New System.Windows.Forms.DataGridView()
        Me.BankGridView = New System.Windows.Forms.DataGridView()
        Me.txtPay = New System.Windows.Forms.TextBox()
        Me.txtAccNo = New System.Windows.Forms.TextBox()
        Me.txtTrans = New System.Windows.Forms.TextBox()
        Me.txtAccDes = New System.Windows.Forms.TextBox()
        Me.lbAccDesc = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbBal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnEreasn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBank = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnWithdrawal = New System.Windows.Forms.Button()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.lbAccMo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbParVou = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnVoid = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lbBankID = New System.Windows.Forms.Label()
        CType(Me.PayGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PayGridView
        '
        Me.PayGridView.AllowUserToAddRows = False
        Me.PayGridView.AllowUserToDeleteRows = False
        Me.PayGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.PayGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PayGridView.Location = New System.Drawing.Point(17, 21)
        Me.PayGridView.MultiSelect = False
        Me.PayGridView.Name = "PayGridView"
        Me.PayGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PayGridView.ShowCellErrors = False
        Me.PayGridView.ShowRowErrors = False
        Me.PayGridView.Size = New System.Drawing.Size(276, 150)
        Me.PayGridView.StandardTab = True
        Me.PayGridView.TabIndex = 75
        '
        'BankGridView
        '
        Me.BankGridView.AllowUserToAddRows = False
        Me.BankGridView.AllowUserToDeleteRows = False
        Me.BankGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.BankGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BankGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BankGridView.Location = New System.Drawing.Point(17, 204)
        Me.BankGridView.MultiSelect = False
        Me.BankGridView.Name = "BankGridView"
        Me.BankGridView.ReadOnly = True
        Me.BankGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BankGridView.ShowCellErrors = False
        Me.BankGridView.ShowEditingIcon = False
        Me.BankGridView.ShowRowErrors = False
        Me.BankGridView.Size = New System.Drawing.Size(793, 174)
        Me.BankGridView.StandardTab = True
        Me.BankGridView.TabIndex = 75
        '
        'txtPay
        '
        Me.txtPay.Enabled = False
        Me.txtPay.Location = New System.Drawing.Point(595, 43)
        Me.txtPay.Name = "txtPay"
        Me.txtPay.Size = New System.Drawing.Size(207, 20)
        Me.txtPay.TabIndex = 2
        '
        'txtAccNo
        '
        Me.txtAccNo.Enabled = False
        Me.txtAccNo.Location = New System.Drawing.Point(595, 68)
        Me.txtAccNo.Name = "txtAccNo"
        Me.txtAccNo.Size = New System.Drawing.Size(159, 20)
        Me.txtAccNo.TabIndex = 3
        '
        'txtTrans
        '
        Me.txtTrans.Enabled = False
        Me.txtTrans.Location = New System.Drawing.Point(595, 92)
        Me.txtTrans.Name = "txtTrans"
        Me.txtTrans.Size = New System.Drawing.Size(101, 20)
        Me.txtTrans.TabIndex = 4
        '
        'txtAccDes
        '
        Me.txtAccDes.Enabled = False
        Me.txtAccDes.Location = New System.Drawing.Point(596, 19)
        Me.txtAccDes.Name = "txtAccDes"
        Me.txtAccDes.Size = New System.Drawing.Size(207, 20)
        Me.txtAccDes.TabIndex = 5
        '
        'lbAccDesc
        '
        Me.lbAccDesc.AutoSize = True
        Me.lbAccDesc.Location = New System.Drawing.Point(487, 19)
        Me.lbAccDesc.Name = "lbAccDesc"
        Me.lbAccDesc.Size = New System.Drawing.Size(103, 13)
        Me.lbAccDesc.TabIndex = 6
        Me.lbAccDesc.Text = "Account Description"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbBal)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.btnEreasn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtBank)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.btnWithdrawal)
        Me.GroupBox1.Controls.Add(Me.btnTransfer)
        Me.GroupBox1.Controls.Add(Me.lbAccMo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbParVou)
        Me.GroupBox1.Controls.Add(Me.txtTrans)
        Me.GroupBox1.Controls.Add(Me.lbAccDesc)
        Me.GroupBox1.Controls.Add(Me.txtAccNo)
        Me.GroupBox1.Controls.Add(Me.txtAccDes)
        Me.GroupBox1.Controls.Add(Me.txtPay)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(809, 173)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment Details"
        '
        'lbBal
        '
        Me.lbBal.AutoSize = True
        Me.lbBal.Location = New System.Drawing.Point(482, 150)
        Me.lbBal.Name = "lbBal"
        Me.lbBal.Size = New System.Drawing.Size(28, 13)
        Me.lbBal.TabIndex = 20
        Me.lbBal.Text = "0:00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(427, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Balance:"
        '
        'btnEreasn
        '
        Me.btnEreasn.Location = New System.Drawing.Point(292, 127)
        Me.btnEreasn.Name = "btnEreasn"
        Me.btnEreasn.Size = New System.Drawing.Size(100, 38)
        Me.btnEreasn.TabIndex = 18
        Me.btnEreasn.Text = "Enter Reason to Withdraw"
        Me.btnEreasn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(487, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Bank Name"
        '
        'txtBank
        '
        Me.txtBank.Enabled = False
        Me.txtBank.Location = New System.Drawing.Point(596, 118)
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(100, 20)
        Me.txtBank.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(292, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 60)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Click left view list to make transfer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Bank It let you know status of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your bank and how tr" & _
            "ansaction " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "been made."
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(743, 144)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(59, 23)
        Me.btnClear.TabIndex = 14
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnWithdrawal
        '
        Me.btnWithdrawal.Location = New System.Drawing.Point(666, 144)
        Me.btnWithdrawal.Name = "btnWithdrawal"
        Me.btnWithdrawal.Size = New System.Drawing.Size(75, 23)
        Me.btnWithdrawal.TabIndex = 13
        Me.btnWithdrawal.Text = "Withdrawal"
        Me.btnWithdrawal.UseVisualStyleBackColor = True
        '
        'btnTransfer
        '
        Me.btnTransfer.Location = New System.Drawing.Point(595, 144)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(70, 23)
        Me.btnTransfer.TabIndex = 12
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'lbAccMo
        '
        Me.lbAccMo.AutoSize = True
        Me.lbAccMo.Location = New System.Drawing.Point(487, 68)
        Me.lbAccMo.Name = "lbAccMo"
        Me.lbAccMo.Size = New System.Drawing.Size(87, 13)
        Me.lbAccMo.TabIndex = 10
        Me.lbAccMo.Text = "Account Number"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(487, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Amount"
        '
        'lbParVou
        '
        Me.lbParVou.AutoSize = True
        Me.lbParVou.Location = New System.Drawing.Point(487, 43)
        Me.lbParVou.Name = "lbParVou"
        Me.lbParVou.Size = New System.Drawing.Size(91, 13)
        Me.lbParVou.TabIndex = 9
        Me.lbParVou.Text = "Payment Voucher"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(7, 185)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(809, 203)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bank Transaction Information"
        '
        'btnView
        '
        Me.btnView.Location = New System.Drawing.Point(587, 394)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 15
        Me.btnView.Text = "View Details"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnVoid
        '
        Me.btnVoid.Location = New System.Drawing.Point(664, 394)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(75, 23)
        Me.btnVoid.TabIndex = 16
        Me.btnVoid.Text = "Adjust"
        Me.btnVoid.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(741, 394)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lbBankID
        '
        Me.lbBankID.AutoSize = True
        Me.lbBankID.Location = New System.Drawing.Point(217, 395)
        Me.lbBankID.Name = "lbBankID"
        Me.lbBankID.Size = New System.Drawing.Size(39, 13)
        Me.lbBankID.TabIndex = 76
        Me.lbBankID.Text = "Label5"
        Me.lbBankID.Visible = False
        '
        'TransferDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 419)
        Me.Controls.Add(Me.lbBankID)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnVoid)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.BankGridView)
        Me.Controls.Add(Me.PayGridView)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TransferDetails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfer Details"
        CType(Me.PayGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PayGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BankGridView As System.Windows.Forms.DataGridView
    Friend WithEvents txtPay As System.Windows.Forms.TextBox
    Friend WithEvents txtAccNo As System.Windows.Forms.TextBox
    Friend WithEvents txtTrans As System.Windows.Forms.TextBox
    Friend WithEvents txtAccDes As System.Windows.Forms.TextBox
    Friend WithEvents lbAccDesc As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbParVou As System.Windows.Forms.Label
    Friend WithEvents lbAccMo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents btnWithdrawal As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnVoid As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBank As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnEreasn As System.Windows.Forms.Button
    Friend WithEvents lbBal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbBankID As System.Windows.Forms.Label
End Class
