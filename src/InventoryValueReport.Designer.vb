<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryValueReport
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
        Me.InventoryValueReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataReport = New QuataTia.InventoryDataReport
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.InventoryValueReportTableAdapter = New QuataTia.InventoryDataReportTableAdapters.InventoryValueReportTableAdapter
        CType(Me.InventoryValueReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InventoryValueReportBindingSource
        '
        Me.InventoryValueReportBindingSource.DataMember = "InventoryValueReport"
        Me.InventoryValueReportBindingSource.DataSource = Me.InventoryDataReport
        '
        'InventoryDataReport
        '
        Me.InventoryDataReport.DataSetName = "InventoryDataReport"
        Me.InventoryDataReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportDataSource1
        '
        ReportDataSource1.Name = "InventoryDataReport_InventoryValueReport"
        ReportDataSource1.Value = Me.InventoryValueReportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "QuataTia.InventoryValueReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(933, 716)
        Me.ReportViewer1.TabIndex = 0
        '
        'InventoryValueReportTableAdapter
        '
        Me.InventoryValueReportTableAdapter.ClearBeforeFill = True
        '
        'InventoryValueReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 721)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "InventoryValueReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Value Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.InventoryValueReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents InventoryValueReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryDataReport As QuataTia.InventoryDataReport
    Friend WithEvents InventoryValueReportTableAdapter As QuataTia.InventoryDataReportTableAdapters.InventoryValueReportTableAdapter
End Class
