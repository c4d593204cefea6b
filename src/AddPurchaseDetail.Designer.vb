<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddPurchaseDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddPurchaseDetail))
        Me.txtOrderQty = New System.Windows.Forms.TextBox()
        Me.txtOrderNo = New System.Windows.Forms.TextBox()
        Me.txtOrderInt = New System.Windows.Forms.TextBox()
        Me.txtRecQty = New System.Windows.Forms.TextBox()
        Me.txtAdjQty = New System.Windows.Forms.TextBox()
        Me.txtRecInit = New System.Windows.Forms.TextBox()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.txtItemID = New System.Windows.Forms.TextBox()
        Me.lbPurDeID = New System.Windows.Forms.Label()
        Me.lbIt = New System.Windows.Forms.Label()
        Me.lbCost = New System.Windows.Forms.Label()
        Me.txtExpcDel = New System.Windows.Forms.DateTimePicker()
        Me.txtActDel = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtOrderQty
        '
        Me.txtOrderQty.Location = New System.Drawing.Point(114, 63)
        Me.txtOrderQty.Name = "txtOrderQty"
        Me.txtOrderQty.Size = New System.Drawing.Size(62, 20)
        Me.txtOrderQty.TabIndex = 0
        Me.txtOrderQty.Text = "0"
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Location = New System.Drawing.Point(114, 90)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Size = New System.Drawing.Size(100, 20)
        Me.txtOrderNo.TabIndex = 1
        '
        'txtOrderInt
        '
        Me.txtOrderInt.Location = New System.Drawing.Point(114, 144)
        Me.txtOrderInt.Name = "txtOrderInt"
        Me.txtOrderInt.Size = New System.Drawing.Size(100, 20)
        Me.txtOrderInt.TabIndex = 3
        '
        'txtRecQty
        '
        Me.txtRecQty.Location = New System.Drawing.Point(114, 182)
        Me.txtRecQty.Name = "txtRecQty"
        Me.txtRecQty.Size = New System.Drawing.Size(100, 20)
        Me.txtRecQty.TabIndex = 4
        Me.txtRecQty.Text = "0"
        '
        'txtAdjQty
        '
        Me.txtAdjQty.Location = New System.Drawing.Point(114, 208)
        Me.txtAdjQty.Name = "txtAdjQty"
        Me.txtAdjQty.Size = New System.Drawing.Size(100, 20)
        Me.txtAdjQty.TabIndex = 5
        Me.txtAdjQty.Text = "0"
        '
        'txtRecInit
        '
        Me.txtRecInit.Location = New System.Drawing.Point(114, 233)
        Me.txtRecInit.Name = "txtRecInit"
        Me.txtRecInit.Size = New System.Drawing.Size(100, 20)
        Me.txtRecInit.TabIndex = 6
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(114, 285)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(100, 20)
        Me.txtComment.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Order Quantity:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Order Number:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Expected Delivery:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Order Initial:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Received Qty:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Adjusted Qty:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Receiver Initial:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 259)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Actual Delivery:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Comment:"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(148, 318)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 18
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(227, 318)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Item Number"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(214, 14)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(59, 23)
        Me.btnSelect.TabIndex = 22
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'txtItemID
        '
        Me.txtItemID.Location = New System.Drawing.Point(114, 16)
        Me.txtItemID.Name = "txtItemID"
        Me.txtItemID.Size = New System.Drawing.Size(94, 20)
        Me.txtItemID.TabIndex = 23
        '
        'lbPurDeID
        '
        Me.lbPurDeID.AutoSize = True
        Me.lbPurDeID.Location = New System.Drawing.Point(68, 323)
        Me.lbPurDeID.Name = "lbPurDeID"
        Me.lbPurDeID.Size = New System.Drawing.Size(41, 13)
        Me.lbPurDeID.TabIndex = 24
        Me.lbPurDeID.Text = "label11"
        Me.lbPurDeID.Visible = False
        '
        'lbIt
        '
        Me.lbIt.AutoSize = True
        Me.lbIt.Location = New System.Drawing.Point(17, 40)
        Me.lbIt.Name = "lbIt"
        Me.lbIt.Size = New System.Drawing.Size(0, 13)
        Me.lbIt.TabIndex = 25
        '
        'lbCost
        '
        Me.lbCost.AutoSize = True
        Me.lbCost.Location = New System.Drawing.Point(174, 63)
        Me.lbCost.Name = "lbCost"
        Me.lbCost.Size = New System.Drawing.Size(0, 13)
        Me.lbCost.TabIndex = 26
        '
        'txtExpcDel
        '
        Me.txtExpcDel.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtExpcDel.Location = New System.Drawing.Point(114, 118)
        Me.txtExpcDel.Name = "txtExpcDel"
        Me.txtExpcDel.Size = New System.Drawing.Size(100, 20)
        Me.txtExpcDel.TabIndex = 27
        '
        'txtActDel
        '
        Me.txtActDel.Location = New System.Drawing.Point(114, 259)
        Me.txtActDel.Name = "txtActDel"
        Me.txtActDel.Size = New System.Drawing.Size(100, 20)
        Me.txtActDel.TabIndex = 7
        Me.txtActDel.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbCost)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 161)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Order Information"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 169)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(294, 142)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Received Information"
        '
        'AddPurchaseDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 346)
        Me.Controls.Add(Me.txtExpcDel)
        Me.Controls.Add(Me.lbIt)
        Me.Controls.Add(Me.lbPurDeID)
        Me.Controls.Add(Me.txtItemID)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.txtActDel)
        Me.Controls.Add(Me.txtRecInit)
        Me.Controls.Add(Me.txtAdjQty)
        Me.Controls.Add(Me.txtRecQty)
        Me.Controls.Add(Me.txtOrderInt)
        Me.Controls.Add(Me.txtOrderNo)
        Me.Controls.Add(Me.txtOrderQty)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddPurchaseDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Purchase Detail"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOrderQty As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderInt As System.Windows.Forms.TextBox
    Friend WithEvents txtRecQty As System.Windows.Forms.TextBox
    Friend WithEvents txtAdjQty As System.Windows.Forms.TextBox
    Friend WithEvents txtRecInit As System.Windows.Forms.TextBox
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents txtItemID As System.Windows.Forms.TextBox
    Friend WithEvents lbPurDeID As System.Windows.Forms.Label
    Friend WithEvents lbIt As System.Windows.Forms.Label
    Friend WithEvents lbCost As System.Windows.Forms.Label
    Friend WithEvents txtExpcDel As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtActDel As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
