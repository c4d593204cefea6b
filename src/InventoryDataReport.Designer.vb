'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("InventoryDataReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class InventoryDataReport
    Inherits Global.System.Data.DataSet
    
    Private tableInventoryValueReport As InventoryValueReportDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("InventoryValueReport")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryValueReportDataTable(ds.Tables("InventoryValueReport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventoryValueReport() As InventoryValueReportDataTable
        Get
            Return Me.tableInventoryValueReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As InventoryDataReport = CType(MyBase.Clone,InventoryDataReport)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("InventoryValueReport")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryValueReportDataTable(ds.Tables("InventoryValueReport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInventoryValueReport = CType(MyBase.Tables("InventoryValueReport"),InventoryValueReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventoryValueReport) Is Nothing) Then
                Me.tableInventoryValueReport.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "InventoryDataReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/InventoryDataReport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInventoryValueReport = New InventoryValueReportDataTable()
        MyBase.Tables.Add(Me.tableInventoryValueReport)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInventoryValueReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As InventoryDataReport = New InventoryDataReport()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub InventoryValueReportRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryValueReportRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InventoryValueReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventoryValueReportRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnLocationID As Global.System.Data.DataColumn
        
        Private columnQtySold As Global.System.Data.DataColumn
        
        Private columnOnHandLoc As Global.System.Data.DataColumn
        
        Private columnRemainOnLoc As Global.System.Data.DataColumn
        
        Private columnOnHandAdjus As Global.System.Data.DataColumn
        
        Private columnOnStoreLoc As Global.System.Data.DataColumn
        
        Private columnOnStoreAdj As Global.System.Data.DataColumn
        
        Private columnItemLocation_TotalAvailStock As Global.System.Data.DataColumn
        
        Private columnLastSales As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnReceiptNo As Global.System.Data.DataColumn
        
        Private columnTotalAvailStock As Global.System.Data.DataColumn
        
        Private columnMainStoreVal As Global.System.Data.DataColumn
        
        Private columnTotalVal As Global.System.Data.DataColumn
        
        Private columnMainLocVal As Global.System.Data.DataColumn
        
        Private columnSumOfQtySold As Global.System.Data.DataColumn
        
        Private columnSumOfOnHandLoc As Global.System.Data.DataColumn
        
        Private columnRemainOnLoc1 As Global.System.Data.DataColumn
        
        Private columnSumOfOnHandAdjus As Global.System.Data.DataColumn
        
        Private columnSumOfOnStoreLoc As Global.System.Data.DataColumn
        
        Private columnSumOfOnStoreAdj As Global.System.Data.DataColumn
        
        Private columnTotalVal1 As Global.System.Data.DataColumn
        
        Private columnMainLocVal1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InventoryValueReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtySoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtySold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnHandLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnHandLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemainOnLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemainOnLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnHandAdjusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnHandAdjus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnStoreLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnStoreLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnStoreAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnStoreAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemLocation_TotalAvailStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocation_TotalAvailStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceiptNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalAvailStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAvailStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MainStoreValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainStoreVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MainLocValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainLocVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumOfQtySoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfQtySold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumOfOnHandLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfOnHandLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemainOnLoc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemainOnLoc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumOfOnHandAdjusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfOnHandAdjus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumOfOnStoreLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfOnStoreLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumOfOnStoreAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfOnStoreAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalVal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalVal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MainLocVal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainLocVal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InventoryValueReportRow
            Get
                Return CType(Me.Rows(index),InventoryValueReportRow)
            End Get
        End Property
        
        Public Event InventoryValueReportRowChanging As InventoryValueReportRowChangeEventHandler
        
        Public Event InventoryValueReportRowChanged As InventoryValueReportRowChangeEventHandler
        
        Public Event InventoryValueReportRowDeleting As InventoryValueReportRowChangeEventHandler
        
        Public Event InventoryValueReportRowDeleted As InventoryValueReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInventoryValueReportRow(ByVal row As InventoryValueReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInventoryValueReportRow( _
                    ByVal ItemID As String,  _
                    ByVal Description As String,  _
                    ByVal LocationID As String,  _
                    ByVal QtySold As Integer,  _
                    ByVal OnHandLoc As Integer,  _
                    ByVal RemainOnLoc As Integer,  _
                    ByVal OnHandAdjus As Integer,  _
                    ByVal OnStoreLoc As Integer,  _
                    ByVal OnStoreAdj As Integer,  _
                    ByVal ItemLocation_TotalAvailStock As Double,  _
                    ByVal LastSales As Date,  _
                    ByVal Status As String,  _
                    ByVal ReceiptNo As Integer,  _
                    ByVal TotalAvailStock As Double,  _
                    ByVal MainStoreVal As Decimal,  _
                    ByVal TotalVal As Double,  _
                    ByVal MainLocVal As Double,  _
                    ByVal SumOfQtySold As Double,  _
                    ByVal SumOfOnHandLoc As Double,  _
                    ByVal RemainOnLoc1 As Double,  _
                    ByVal SumOfOnHandAdjus As Double,  _
                    ByVal SumOfOnStoreLoc As Double,  _
                    ByVal SumOfOnStoreAdj As Double,  _
                    ByVal TotalVal1 As Decimal,  _
                    ByVal MainLocVal1 As Decimal) As InventoryValueReportRow
            Dim rowInventoryValueReportRow As InventoryValueReportRow = CType(Me.NewRow,InventoryValueReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ItemID, Description, LocationID, QtySold, OnHandLoc, RemainOnLoc, OnHandAdjus, OnStoreLoc, OnStoreAdj, ItemLocation_TotalAvailStock, LastSales, Status, ReceiptNo, TotalAvailStock, MainStoreVal, TotalVal, MainLocVal, SumOfQtySold, SumOfOnHandLoc, RemainOnLoc1, SumOfOnHandAdjus, SumOfOnStoreLoc, SumOfOnStoreAdj, TotalVal1, MainLocVal1}
            rowInventoryValueReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInventoryValueReportRow)
            Return rowInventoryValueReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As InventoryValueReportRow
            Return CType(Me.Rows.Find(New Object() {ID}),InventoryValueReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InventoryValueReportDataTable = CType(MyBase.Clone,InventoryValueReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InventoryValueReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnLocationID = MyBase.Columns("LocationID")
            Me.columnQtySold = MyBase.Columns("QtySold")
            Me.columnOnHandLoc = MyBase.Columns("OnHandLoc")
            Me.columnRemainOnLoc = MyBase.Columns("RemainOnLoc")
            Me.columnOnHandAdjus = MyBase.Columns("OnHandAdjus")
            Me.columnOnStoreLoc = MyBase.Columns("OnStoreLoc")
            Me.columnOnStoreAdj = MyBase.Columns("OnStoreAdj")
            Me.columnItemLocation_TotalAvailStock = MyBase.Columns("ItemLocation_TotalAvailStock")
            Me.columnLastSales = MyBase.Columns("LastSales")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnTotalAvailStock = MyBase.Columns("TotalAvailStock")
            Me.columnMainStoreVal = MyBase.Columns("MainStoreVal")
            Me.columnTotalVal = MyBase.Columns("TotalVal")
            Me.columnMainLocVal = MyBase.Columns("MainLocVal")
            Me.columnSumOfQtySold = MyBase.Columns("SumOfQtySold")
            Me.columnSumOfOnHandLoc = MyBase.Columns("SumOfOnHandLoc")
            Me.columnRemainOnLoc1 = MyBase.Columns("RemainOnLoc1")
            Me.columnSumOfOnHandAdjus = MyBase.Columns("SumOfOnHandAdjus")
            Me.columnSumOfOnStoreLoc = MyBase.Columns("SumOfOnStoreLoc")
            Me.columnSumOfOnStoreAdj = MyBase.Columns("SumOfOnStoreAdj")
            Me.columnTotalVal1 = MyBase.Columns("TotalVal1")
            Me.columnMainLocVal1 = MyBase.Columns("MainLocVal1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnLocationID = New Global.System.Data.DataColumn("LocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationID)
            Me.columnQtySold = New Global.System.Data.DataColumn("QtySold", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtySold)
            Me.columnOnHandLoc = New Global.System.Data.DataColumn("OnHandLoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnHandLoc)
            Me.columnRemainOnLoc = New Global.System.Data.DataColumn("RemainOnLoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemainOnLoc)
            Me.columnOnHandAdjus = New Global.System.Data.DataColumn("OnHandAdjus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnHandAdjus)
            Me.columnOnStoreLoc = New Global.System.Data.DataColumn("OnStoreLoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnStoreLoc)
            Me.columnOnStoreAdj = New Global.System.Data.DataColumn("OnStoreAdj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnStoreAdj)
            Me.columnItemLocation_TotalAvailStock = New Global.System.Data.DataColumn("ItemLocation_TotalAvailStock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocation_TotalAvailStock)
            Me.columnLastSales = New Global.System.Data.DataColumn("LastSales", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSales)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnReceiptNo = New Global.System.Data.DataColumn("ReceiptNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptNo)
            Me.columnTotalAvailStock = New Global.System.Data.DataColumn("TotalAvailStock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAvailStock)
            Me.columnMainStoreVal = New Global.System.Data.DataColumn("MainStoreVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainStoreVal)
            Me.columnTotalVal = New Global.System.Data.DataColumn("TotalVal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVal)
            Me.columnMainLocVal = New Global.System.Data.DataColumn("MainLocVal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainLocVal)
            Me.columnSumOfQtySold = New Global.System.Data.DataColumn("SumOfQtySold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfQtySold)
            Me.columnSumOfOnHandLoc = New Global.System.Data.DataColumn("SumOfOnHandLoc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfOnHandLoc)
            Me.columnRemainOnLoc1 = New Global.System.Data.DataColumn("RemainOnLoc1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemainOnLoc1)
            Me.columnSumOfOnHandAdjus = New Global.System.Data.DataColumn("SumOfOnHandAdjus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfOnHandAdjus)
            Me.columnSumOfOnStoreLoc = New Global.System.Data.DataColumn("SumOfOnStoreLoc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfOnStoreLoc)
            Me.columnSumOfOnStoreAdj = New Global.System.Data.DataColumn("SumOfOnStoreAdj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfOnStoreAdj)
            Me.columnTotalVal1 = New Global.System.Data.DataColumn("TotalVal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVal1)
            Me.columnMainLocVal1 = New Global.System.Data.DataColumn("MainLocVal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainLocVal1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnItemID.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnLocationID.MaxLength = 255
            Me.columnRemainOnLoc.ReadOnly = true
            Me.columnStatus.MaxLength = 255
            Me.columnTotalAvailStock.ReadOnly = true
            Me.columnMainStoreVal.ReadOnly = true
            Me.columnTotalVal.ReadOnly = true
            Me.columnMainLocVal.ReadOnly = true
            Me.columnRemainOnLoc1.Caption = "RemainOnLoc"
            Me.columnTotalVal1.Caption = "TotalVal"
            Me.columnMainLocVal1.Caption = "MainLocVal"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInventoryValueReportRow() As InventoryValueReportRow
            Return CType(Me.NewRow,InventoryValueReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventoryValueReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventoryValueReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InventoryValueReportRowChangedEvent) Is Nothing) Then
                RaiseEvent InventoryValueReportRowChanged(Me, New InventoryValueReportRowChangeEvent(CType(e.Row,InventoryValueReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InventoryValueReportRowChangingEvent) Is Nothing) Then
                RaiseEvent InventoryValueReportRowChanging(Me, New InventoryValueReportRowChangeEvent(CType(e.Row,InventoryValueReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InventoryValueReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent InventoryValueReportRowDeleted(Me, New InventoryValueReportRowChangeEvent(CType(e.Row,InventoryValueReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InventoryValueReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent InventoryValueReportRowDeleting(Me, New InventoryValueReportRowChangeEvent(CType(e.Row,InventoryValueReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInventoryValueReportRow(ByVal row As InventoryValueReportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As InventoryDataReport = New InventoryDataReport()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InventoryValueReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InventoryValueReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableInventoryValueReport As InventoryValueReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInventoryValueReport = CType(Me.Table,InventoryValueReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableInventoryValueReport.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableInventoryValueReport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.LocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationID' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.LocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtySold() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.QtySoldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtySold' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.QtySoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnHandLoc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.OnHandLocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnHandLoc' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.OnHandLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemainOnLoc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.RemainOnLocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemainOnLoc' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.RemainOnLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnHandAdjus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.OnHandAdjusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnHandAdjus' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.OnHandAdjusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnStoreLoc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.OnStoreLocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnStoreLoc' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.OnStoreLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnStoreAdj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.OnStoreAdjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnStoreAdj' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.OnStoreAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemLocation_TotalAvailStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.ItemLocation_TotalAvailStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemLocation_TotalAvailStock' in table 'InventoryValueRepo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.ItemLocation_TotalAvailStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastSales() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.LastSalesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSales' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.LastSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceiptNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.ReceiptNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiptNo' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.ReceiptNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAvailStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.TotalAvailStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAvailStock' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.TotalAvailStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainStoreVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.MainStoreValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainStoreVal' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.MainStoreValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalVal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.TotalValColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVal' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.TotalValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainLocVal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.MainLocValColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainLocVal' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.MainLocValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumOfQtySold() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.SumOfQtySoldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfQtySold' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.SumOfQtySoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumOfOnHandLoc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.SumOfOnHandLocColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfOnHandLoc' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.SumOfOnHandLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemainOnLoc1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.RemainOnLoc1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemainOnLoc1' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.RemainOnLoc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumOfOnHandAdjus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.SumOfOnHandAdjusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfOnHandAdjus' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.SumOfOnHandAdjusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumOfOnStoreLoc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.SumOfOnStoreLocColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfOnStoreLoc' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.SumOfOnStoreLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumOfOnStoreAdj() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.SumOfOnStoreAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfOnStoreAdj' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.SumOfOnStoreAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalVal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.TotalVal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVal1' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.TotalVal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainLocVal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventoryValueReport.MainLocVal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainLocVal1' in table 'InventoryValueReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventoryValueReport.MainLocVal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableInventoryValueReport.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableInventoryValueReport.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationIDNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.LocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationIDNull()
            Me(Me.tableInventoryValueReport.LocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtySoldNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.QtySoldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtySoldNull()
            Me(Me.tableInventoryValueReport.QtySoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnHandLocNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.OnHandLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnHandLocNull()
            Me(Me.tableInventoryValueReport.OnHandLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemainOnLocNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.RemainOnLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemainOnLocNull()
            Me(Me.tableInventoryValueReport.RemainOnLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnHandAdjusNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.OnHandAdjusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnHandAdjusNull()
            Me(Me.tableInventoryValueReport.OnHandAdjusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnStoreLocNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.OnStoreLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnStoreLocNull()
            Me(Me.tableInventoryValueReport.OnStoreLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnStoreAdjNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.OnStoreAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnStoreAdjNull()
            Me(Me.tableInventoryValueReport.OnStoreAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemLocation_TotalAvailStockNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.ItemLocation_TotalAvailStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemLocation_TotalAvailStockNull()
            Me(Me.tableInventoryValueReport.ItemLocation_TotalAvailStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastSalesNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.LastSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastSalesNull()
            Me(Me.tableInventoryValueReport.LastSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableInventoryValueReport.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptNoNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.ReceiptNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNoNull()
            Me(Me.tableInventoryValueReport.ReceiptNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAvailStockNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.TotalAvailStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAvailStockNull()
            Me(Me.tableInventoryValueReport.TotalAvailStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainStoreValNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.MainStoreValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainStoreValNull()
            Me(Me.tableInventoryValueReport.MainStoreValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalValNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.TotalValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalValNull()
            Me(Me.tableInventoryValueReport.TotalValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainLocValNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.MainLocValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainLocValNull()
            Me(Me.tableInventoryValueReport.MainLocValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumOfQtySoldNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.SumOfQtySoldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumOfQtySoldNull()
            Me(Me.tableInventoryValueReport.SumOfQtySoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumOfOnHandLocNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.SumOfOnHandLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumOfOnHandLocNull()
            Me(Me.tableInventoryValueReport.SumOfOnHandLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemainOnLoc1Null() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.RemainOnLoc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemainOnLoc1Null()
            Me(Me.tableInventoryValueReport.RemainOnLoc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumOfOnHandAdjusNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.SumOfOnHandAdjusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumOfOnHandAdjusNull()
            Me(Me.tableInventoryValueReport.SumOfOnHandAdjusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumOfOnStoreLocNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.SumOfOnStoreLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumOfOnStoreLocNull()
            Me(Me.tableInventoryValueReport.SumOfOnStoreLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumOfOnStoreAdjNull() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.SumOfOnStoreAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumOfOnStoreAdjNull()
            Me(Me.tableInventoryValueReport.SumOfOnStoreAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalVal1Null() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.TotalVal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalVal1Null()
            Me(Me.tableInventoryValueReport.TotalVal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainLocVal1Null() As Boolean
            Return Me.IsNull(Me.tableInventoryValueReport.MainLocVal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainLocVal1Null()
            Me(Me.tableInventoryValueReport.MainLocVal1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InventoryValueReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InventoryValueReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InventoryValueReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InventoryValueReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace InventoryDataReportTableAdapters

    Public Class InventoryValueReportTableAdapter
        Inherits DatastoreTableAdapter

        Public Overridable Function Fill(ByVal dataTable As InventoryDataReport.InventoryValueReportDataTable) As Integer
            Return FillFrom(dataTable, "SELECT * FROM InventoryValueReport")
        End Function
    End Class
End Namespace
