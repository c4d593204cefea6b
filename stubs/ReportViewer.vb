' Stand-in for Microsoft ReportViewer (WinForms), which no registry here serves. RefreshReport
' loads the named report definition from the program's embedded resources (and says so when it is
' missing) and shows, in a grid, the fields the report lists of the data source that it names.
Imports System.IO
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Public ReadOnly Title As New Label With {.Dock = DockStyle.Top}

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(Title)
        End Sub

        Public Sub RefreshReport()
            Dim stream As Stream = Nothing
            If LocalReport.ReportEmbeddedResource IsNot Nothing Then
                stream = GetType(ReportViewer).Assembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
            End If
            If stream Is Nothing Then
                Title.Text = "Report definition not found: " & LocalReport.ReportEmbeddedResource
                Grid.DataSource = Nothing
                Return
            End If
            Dim definition As XDocument = XDocument.Load(stream)
            Dim dataSetName As String = definition.Descendants().First(Function(x) x.Name.LocalName = "DataSetName").Value
            Dim fields As List(Of String) = definition.Descendants().Where(Function(x) x.Name.LocalName = "DataField").Select(Function(x) x.Value).ToList()
            Title.Text = LocalReport.ReportEmbeddedResource
            Dim source As Object = LocalReport.DataSources.First(Function(d) d.Name = dataSetName).Value
            Dim view As DataView = If(TypeOf source Is BindingSource, CType(CType(source, BindingSource).List, DataView), CType(source, DataTable).DefaultView)
            Grid.DataSource = view.ToTable(False, fields.Where(Function(f) view.Table.Columns.Contains(f)).ToArray())
        End Sub
    End Class

End Namespace
