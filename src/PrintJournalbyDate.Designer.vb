<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintJournalbyDate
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintJournalbyDate))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.JournalbyDate = New QuataTia.JournalbyDate
        Me.PrintJournalbydateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintJournalbydateTableAdapter = New QuataTia.JournalbyDateTableAdapters.PrintJournalbydateTableAdapter
        CType(Me.JournalbyDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintJournalbydateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "JournalbyDate_PrintJournalbydate"
        ReportDataSource1.Value = Me.PrintJournalbydateBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "QuataTia.PrintJournalByDateReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(845, 695)
        Me.ReportViewer1.TabIndex = 0
        '
        'JournalbyDate
        '
        Me.JournalbyDate.DataSetName = "JournalbyDate"
        Me.JournalbyDate.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintJournalbydateBindingSource
        '
        Me.PrintJournalbydateBindingSource.DataMember = "PrintJournalbydate"
        Me.PrintJournalbydateBindingSource.DataSource = Me.JournalbyDate
        '
        'PrintJournalbydateTableAdapter
        '
        Me.PrintJournalbydateTableAdapter.ClearBeforeFill = True
        '
        'PrintJournalbyDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 711)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrintJournalbyDate"
        Me.Text = "Print Journal by Date Report"
        CType(Me.JournalbyDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintJournalbydateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PrintJournalbydateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalbyDate As QuataTia.JournalbyDate
    Friend WithEvents PrintJournalbydateTableAdapter As QuataTia.JournalbyDateTableAdapters.PrintJournalbydateTableAdapter
End Class
