Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddingaCatagory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddingaCatagory))
        Me.General = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtLoc = New System.Windows.Forms.TextBox
        Me.ChkGift = New System.Windows.Forms.CheckBox
        Me.ChkBar = New System.Windows.Forms.CheckBox
        Me.ChkRest = New System.Windows.Forms.CheckBox
        Me.ChkIndex = New System.Windows.Forms.CheckBox
        Me.ChkRoll = New System.Windows.Forms.CheckBox
        Me.txtCategName = New System.Windows.Forms.TextBox
        Me.txtID = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.General.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'General
        '
        Me.General.Controls.Add(Me.TabPage1)
        Me.General.Controls.Add(Me.TabPage2)
        Me.General.Location = New System.Drawing.Point(9, 10)
        Me.General.Name = "General"
        Me.General.SelectedIndex = 0
        Me.General.Size = New System.Drawing.Size(423, 340)
        Me.General.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.ChkIndex)
        Me.TabPage1.Controls.Add(Me.ChkRoll)
        Me.TabPage1.Controls.Add(Me.txtCategName)
        Me.TabPage1.Controls.Add(Me.txtID)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(415, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtLoc)
        Me.GroupBox2.Controls.Add(Me.ChkGift)
        Me.GroupBox2.Controls.Add(Me.ChkBar)
        Me.GroupBox2.Controls.Add(Me.ChkRest)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(402, 100)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "POS Outlets"
        '
        'txtLoc
        '
        Me.txtLoc.Location = New System.Drawing.Point(211, 29)
        Me.txtLoc.Name = "txtLoc"
        Me.txtLoc.Size = New System.Drawing.Size(100, 20)
        Me.txtLoc.TabIndex = 6
        Me.txtLoc.Visible = False
        '
        'ChkGift
        '
        Me.ChkGift.AutoSize = True
        Me.ChkGift.Location = New System.Drawing.Point(2, 74)
        Me.ChkGift.Name = "ChkGift"
        Me.ChkGift.Size = New System.Drawing.Size(15, 14)
        Me.ChkGift.TabIndex = 5
        Me.ChkGift.UseVisualStyleBackColor = True
        '
        'ChkBar
        '
        Me.ChkBar.AutoSize = True
        Me.ChkBar.Location = New System.Drawing.Point(2, 51)
        Me.ChkBar.Name = "ChkBar"
        Me.ChkBar.Size = New System.Drawing.Size(15, 14)
        Me.ChkBar.TabIndex = 4
        Me.ChkBar.UseVisualStyleBackColor = True
        '
        'ChkRest
        '
        Me.ChkRest.AutoSize = True
        Me.ChkRest.Location = New System.Drawing.Point(2, 28)
        Me.ChkRest.Name = "ChkRest"
        Me.ChkRest.Size = New System.Drawing.Size(15, 14)
        Me.ChkRest.TabIndex = 3
        Me.ChkRest.UseVisualStyleBackColor = True
        '
        'ChkIndex
        '
        Me.ChkIndex.AutoSize = True
        Me.ChkIndex.Location = New System.Drawing.Point(17, 133)
        Me.ChkIndex.Name = "ChkIndex"
        Me.ChkIndex.Size = New System.Drawing.Size(255, 17)
        Me.ChkIndex.TabIndex = 6
        Me.ChkIndex.Text = "Index this Category alphabetically when selected"
        Me.ChkIndex.UseVisualStyleBackColor = True
        '
        'ChkRoll
        '
        Me.ChkRoll.AutoSize = True
        Me.ChkRoll.Location = New System.Drawing.Point(17, 156)
        Me.ChkRoll.Name = "ChkRoll"
        Me.ChkRoll.Size = New System.Drawing.Size(295, 17)
        Me.ChkRoll.TabIndex = 2
        Me.ChkRoll.Text = "Roll all modifier when printing receipt (Packaging Printing)"
        Me.ChkRoll.UseVisualStyleBackColor = True
        '
        'txtCategName
        '
        Me.txtCategName.Location = New System.Drawing.Point(78, 57)
        Me.txtCategName.Name = "txtCategName"
        Me.txtCategName.Size = New System.Drawing.Size(325, 20)
        Me.txtCategName.TabIndex = 1
        '
        'txtID
        '
        Me.txtID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtID.Location = New System.Drawing.Point(78, 31)
        Me.txtID.MaxLength = 2
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(100, 20)
        Me.txtID.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(403, 179)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Category Information"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Category:"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(415, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Item Maintenance"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(194, 357)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(271, 358)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancle"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(350, 358)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 23)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'AddingaCatagory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 385)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.General)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AddingaCatagory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adding a Catagory"
        Me.General.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents General As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtCategName As System.Windows.Forms.TextBox
    Friend WithEvents ChkIndex As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGift As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBar As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRest As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRoll As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents txtLoc As System.Windows.Forms.TextBox

End Class
