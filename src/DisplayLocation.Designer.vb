<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayLocation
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbLoc1 = New System.Windows.Forms.Label
        Me.lbLoc2 = New System.Windows.Forms.Label
        Me.lbLoc3 = New System.Windows.Forms.Label
        Me.lbLoc4 = New System.Windows.Forms.Label
        Me.lbLoc5 = New System.Windows.Forms.Label
        Me.lbLoc6 = New System.Windows.Forms.Label
        Me.lbLoc7 = New System.Windows.Forms.Label
        Me.lbLoc8 = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Outlets served by this terminal"
        '
        'lbLoc1
        '
        Me.lbLoc1.AutoSize = True
        Me.lbLoc1.Location = New System.Drawing.Point(20, 35)
        Me.lbLoc1.Name = "lbLoc1"
        Me.lbLoc1.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc1.TabIndex = 1
        Me.lbLoc1.Text = ""
        '
        'lbLoc2
        '
        Me.lbLoc2.AutoSize = True
        Me.lbLoc2.Location = New System.Drawing.Point(20, 58)
        Me.lbLoc2.Name = "lbLoc2"
        Me.lbLoc2.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc2.TabIndex = 2
        Me.lbLoc2.Text = ""
        '
        'lbLoc3
        '
        Me.lbLoc3.AutoSize = True
        Me.lbLoc3.Location = New System.Drawing.Point(20, 81)
        Me.lbLoc3.Name = "lbLoc3"
        Me.lbLoc3.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc3.TabIndex = 3
        Me.lbLoc3.Text = ""
        '
        'lbLoc4
        '
        Me.lbLoc4.AutoSize = True
        Me.lbLoc4.Location = New System.Drawing.Point(20, 104)
        Me.lbLoc4.Name = "lbLoc4"
        Me.lbLoc4.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc4.TabIndex = 4
        Me.lbLoc4.Text = ""
        '
        'lbLoc5
        '
        Me.lbLoc5.AutoSize = True
        Me.lbLoc5.Location = New System.Drawing.Point(20, 127)
        Me.lbLoc5.Name = "lbLoc5"
        Me.lbLoc5.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc5.TabIndex = 5
        Me.lbLoc5.Text = ""
        '
        'lbLoc6
        '
        Me.lbLoc6.AutoSize = True
        Me.lbLoc6.Location = New System.Drawing.Point(20, 150)
        Me.lbLoc6.Name = "lbLoc6"
        Me.lbLoc6.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc6.TabIndex = 6
        Me.lbLoc6.Text = ""
        '
        'lbLoc7
        '
        Me.lbLoc7.AutoSize = True
        Me.lbLoc7.Location = New System.Drawing.Point(20, 173)
        Me.lbLoc7.Name = "lbLoc7"
        Me.lbLoc7.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc7.TabIndex = 7
        Me.lbLoc7.Text = ""
        '
        'lbLoc8
        '
        Me.lbLoc8.AutoSize = True
        Me.lbLoc8.Location = New System.Drawing.Point(20, 196)
        Me.lbLoc8.Name = "lbLoc8"
        Me.lbLoc8.Size = New System.Drawing.Size(0, 13)
        Me.lbLoc8.TabIndex = 8
        Me.lbLoc8.Text = ""
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(12, 230)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(110, 23)
        Me.btnSelect.TabIndex = 9
        Me.btnSelect.Text = "Select Outlet"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(163, 230)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'DisplayLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 270)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.lbLoc8)
        Me.Controls.Add(Me.lbLoc7)
        Me.Controls.Add(Me.lbLoc6)
        Me.Controls.Add(Me.lbLoc5)
        Me.Controls.Add(Me.lbLoc4)
        Me.Controls.Add(Me.lbLoc3)
        Me.Controls.Add(Me.lbLoc2)
        Me.Controls.Add(Me.lbLoc1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DisplayLocation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Location Control Box"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbLoc1 As System.Windows.Forms.Label
    Friend WithEvents lbLoc2 As System.Windows.Forms.Label
    Friend WithEvents lbLoc3 As System.Windows.Forms.Label
    Friend WithEvents lbLoc4 As System.Windows.Forms.Label
    Friend WithEvents lbLoc5 As System.Windows.Forms.Label
    Friend WithEvents lbLoc6 As System.Windows.Forms.Label
    Friend WithEvents lbLoc7 As System.Windows.Forms.Label
    Friend WithEvents lbLoc8 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
