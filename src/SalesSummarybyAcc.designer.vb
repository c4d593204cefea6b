<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesSummarybyAcc
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesSummarybyAcc))
        Me.TransHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransHistory1 = New QuataTia.TransHistory1
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.TransHistoryTableAdapter = New QuataTia.TransHistory1TableAdapters.TransHistoryTableAdapter
        CType(Me.TransHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransHistory1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TransHistoryBindingSource
        '
        Me.TransHistoryBindingSource.DataMember = "TransHistory"
        Me.TransHistoryBindingSource.DataSource = Me.TransHistory1
        '
        'TransHistory1
        '
        Me.TransHistory1.DataSetName = "TransHistory1"
        Me.TransHistory1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "TransHistory1_TransHistory"
        ReportDataSource1.Value = Me.TransHistoryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "QuataTia.SalesHistory.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(823, 642)
        Me.ReportViewer1.TabIndex = 0
        '
        'TransHistoryTableAdapter
        '
        Me.TransHistoryTableAdapter.ClearBeforeFill = True
        '
        'SalesSummarybyAcc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(835, 654)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SalesSummarybyAcc"
        Me.ShowInTaskbar = False
        Me.Text = "SalesSummarybyAcc"
        CType(Me.TransHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransHistory1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TransHistory1 As QuataTia.TransHistory1
    Friend WithEvents TransHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransHistoryTableAdapter As QuataTia.TransHistory1TableAdapters.TransHistoryTableAdapter

End Class
