<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckListDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckListDetail))
        Me.CheckListingDetailsReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckListingDetail = New QuataTia.CheckListingDetail
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.CheckListingDetailsReportTableAdapter = New QuataTia.CheckListingDetailTableAdapters.CheckListingDetailsReportTableAdapter
        CType(Me.CheckListingDetailsReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckListingDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckListingDetailsReportBindingSource
        '
        Me.CheckListingDetailsReportBindingSource.DataMember = "CheckListingDetailsReport"
        Me.CheckListingDetailsReportBindingSource.DataSource = Me.CheckListingDetail
        '
        'CheckListingDetail
        '
        Me.CheckListingDetail.DataSetName = "CheckListingDetail"
        Me.CheckListingDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportDataSource1
        '
        ReportDataSource1.Name = "CheckListingDetail_CheckListingDetailsReport"
        ReportDataSource1.Value = Me.CheckListingDetailsReportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "QuataTia.CheckListingDetailReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(933, 716)
        Me.ReportViewer1.TabIndex = 0
        '
        'CheckListingDetailsReportTableAdapter
        '
        Me.CheckListingDetailsReportTableAdapter.ClearBeforeFill = True
        '
        'CheckListDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 721)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CheckListDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Listing Detail Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CheckListingDetailsReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckListingDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CheckListingDetailsReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckListingDetail As QuataTia.CheckListingDetail
    Friend WithEvents CheckListingDetailsReportTableAdapter As QuataTia.CheckListingDetailTableAdapters.CheckListingDetailsReportTableAdapter
End Class
