<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HoldItems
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HoldItems))
        Me.HoldGridView = New System.Windows.Forms.DataGridView
        Me.HoldSubGridView = New System.Windows.Forms.DataGridView
        Me.txtHoldID = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.HoldGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldSubGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HoldGridView
        '
        Me.HoldGridView.AllowUserToAddRows = False
        Me.HoldGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HoldGridView.Location = New System.Drawing.Point(12, 12)
        Me.HoldGridView.Name = "HoldGridView"
        Me.HoldGridView.Size = New System.Drawing.Size(453, 314)
        Me.HoldGridView.TabIndex = 0
        '
        'HoldSubGridView
        '
        Me.HoldSubGridView.AllowUserToAddRows = False
        Me.HoldSubGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HoldSubGridView.Location = New System.Drawing.Point(471, 12)
        Me.HoldSubGridView.Name = "HoldSubGridView"
        Me.HoldSubGridView.Size = New System.Drawing.Size(252, 288)
        Me.HoldSubGridView.TabIndex = 1
        '
        'txtHoldID
        '
        Me.txtHoldID.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.txtHoldID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHoldID.Location = New System.Drawing.Point(486, 306)
        Me.txtHoldID.Name = "txtHoldID"
        Me.txtHoldID.Size = New System.Drawing.Size(235, 13)
        Me.txtHoldID.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(534, 332)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 48)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Select"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(615, 332)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 48)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'HoldItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 390)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtHoldID)
        Me.Controls.Add(Me.HoldSubGridView)
        Me.Controls.Add(Me.HoldGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HoldItems"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hold Item Tray"
        CType(Me.HoldGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldSubGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HoldGridView As System.Windows.Forms.DataGridView
    Friend WithEvents HoldSubGridView As System.Windows.Forms.DataGridView
    Friend WithEvents txtHoldID As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
