<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryLocation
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
        Me.btnMainLoc = New System.Windows.Forms.Button
        Me.btnStoreRm = New System.Windows.Forms.Button
        Me.btnAdjustLoc = New System.Windows.Forms.Button
        Me.btnAdjustStore = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnMainLoc
        '
        Me.btnMainLoc.Location = New System.Drawing.Point(12, 12)
        Me.btnMainLoc.Name = "btnMainLoc"
        Me.btnMainLoc.Size = New System.Drawing.Size(236, 30)
        Me.btnMainLoc.TabIndex = 0
        Me.btnMainLoc.Text = "Stock into Main Location"
        Me.btnMainLoc.UseVisualStyleBackColor = True
        '
        'btnStoreRm
        '
        Me.btnStoreRm.Location = New System.Drawing.Point(12, 48)
        Me.btnStoreRm.Name = "btnStoreRm"
        Me.btnStoreRm.Size = New System.Drawing.Size(236, 30)
        Me.btnStoreRm.TabIndex = 1
        Me.btnStoreRm.Text = "Stock into Store Room"
        Me.btnStoreRm.UseVisualStyleBackColor = True
        '
        'btnAdjustLoc
        '
        Me.btnAdjustLoc.Location = New System.Drawing.Point(12, 84)
        Me.btnAdjustLoc.Name = "btnAdjustLoc"
        Me.btnAdjustLoc.Size = New System.Drawing.Size(236, 30)
        Me.btnAdjustLoc.TabIndex = 2
        Me.btnAdjustLoc.Text = "Adjust Main Location"
        Me.btnAdjustLoc.UseVisualStyleBackColor = True
        '
        'btnAdjustStore
        '
        Me.btnAdjustStore.Location = New System.Drawing.Point(12, 120)
        Me.btnAdjustStore.Name = "btnAdjustStore"
        Me.btnAdjustStore.Size = New System.Drawing.Size(236, 30)
        Me.btnAdjustStore.TabIndex = 3
        Me.btnAdjustStore.Text = "Adjust Store Room"
        Me.btnAdjustStore.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(173, 165)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'InventoryLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 200)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdjustStore)
        Me.Controls.Add(Me.btnAdjustLoc)
        Me.Controls.Add(Me.btnStoreRm)
        Me.Controls.Add(Me.btnMainLoc)
        Me.Name = "InventoryLocation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Adjustment"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMainLoc As System.Windows.Forms.Button
    Friend WithEvents btnStoreRm As System.Windows.Forms.Button
    Friend WithEvents btnAdjustLoc As System.Windows.Forms.Button
    Friend WithEvents btnAdjustStore As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
