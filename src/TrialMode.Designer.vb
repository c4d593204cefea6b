<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrialMode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrialMode))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.LKey = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Stat = New System.Windows.Forms.Label
        Me.UName = New System.Windows.Forms.TextBox
        Me.SerNo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(362, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Please contact the vendor for Validation. Thank you."
        '
        'LKey
        '
        Me.LKey.Location = New System.Drawing.Point(24, 187)
        Me.LKey.MaxLength = 32
        Me.LKey.Name = "LKey"
        Me.LKey.Size = New System.Drawing.Size(188, 20)
        Me.LKey.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(237, 187)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Validate"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(341, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "This Copy of application need to be validated after the trial day expired."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(333, 26)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "If you have copy of your license enter the code below to validate the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "application" & _
            " for usage again."
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Stat
        '
        Me.Stat.BackColor = System.Drawing.Color.Red
        Me.Stat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Stat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stat.ForeColor = System.Drawing.Color.White
        Me.Stat.Location = New System.Drawing.Point(9, 217)
        Me.Stat.Name = "Stat"
        Me.Stat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Stat.Size = New System.Drawing.Size(365, 25)
        Me.Stat.TabIndex = 40
        Me.Stat.Text = "Label3"
        Me.Stat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UName
        '
        Me.UName.AcceptsReturn = True
        Me.UName.BackColor = System.Drawing.SystemColors.Window
        Me.UName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UName.Location = New System.Drawing.Point(114, 124)
        Me.UName.MaxLength = 0
        Me.UName.Name = "UName"
        Me.UName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UName.Size = New System.Drawing.Size(185, 20)
        Me.UName.TabIndex = 41
        '
        'SerNo
        '
        Me.SerNo.AcceptsReturn = True
        Me.SerNo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SerNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SerNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SerNo.Location = New System.Drawing.Point(114, 152)
        Me.SerNo.MaxLength = 0
        Me.SerNo.Name = "SerNo"
        Me.SerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SerNo.Size = New System.Drawing.Size(185, 13)
        Me.SerNo.TabIndex = 42
        Me.SerNo.Text = "10405979"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(26, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 17)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Your Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(26, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(73, 17)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Serial No."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TrialMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 251)
        Me.Controls.Add(Me.UName)
        Me.Controls.Add(Me.SerNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Stat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LKey)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TrialMode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trial Mode"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LKey As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Public WithEvents Stat As System.Windows.Forms.Label
    Public WithEvents UName As System.Windows.Forms.TextBox
    Public WithEvents SerNo As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
End Class
