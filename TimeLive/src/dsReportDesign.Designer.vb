'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReportDesign"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsReportDesign
    Inherits Global.System.Data.DataSet
    
    Private tableAccountReport As AccountReportDataTable
    
    Private tableAccountReportCategory As AccountReportCategoryDataTable
    
    Private tableSystemReportCalculationType As SystemReportCalculationTypeDataTable
    
    Private tableSystemReportDataSource As SystemReportDataSourceDataTable
    
    Private tablevueSystemReportDataSourceField As vueSystemReportDataSourceFieldDataTable
    
    Private tableAccountReportColumn As AccountReportColumnDataTable
    
    Private tableAccountReportDataSourceMapping As AccountReportDataSourceMappingDataTable
    
    Private tableAccountReportGroup As AccountReportGroupDataTable
    
    Private tableAccountReportSummary As AccountReportSummaryDataTable
    
    Private tableSystemReportType As SystemReportTypeDataTable
    
    Private tablevueAccountReport As vueAccountReportDataTable
    
    Private tablevueAccountReportDataSourceMapping As vueAccountReportDataSourceMappingDataTable
    
    Private tableSystemReportFieldType As SystemReportFieldTypeDataTable
    
    Private tableCountReportOrder As CountReportOrderDataTable
    
    Private relationFK_AccountReportColumn_AccountReport As Global.System.Data.DataRelation
    
    Private relationFK_AccountReportDataSourceMapping_AccountReport As Global.System.Data.DataRelation
    
    Private relationFK_AccountReportGroup_AccountReport As Global.System.Data.DataRelation
    
    Private relationFK_AccountReportSummary_AccountReport As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("AccountReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportDataTable(ds.Tables("AccountReport")))
            End If
            If (Not (ds.Tables("AccountReportCategory")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportCategoryDataTable(ds.Tables("AccountReportCategory")))
            End If
            If (Not (ds.Tables("SystemReportCalculationType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportCalculationTypeDataTable(ds.Tables("SystemReportCalculationType")))
            End If
            If (Not (ds.Tables("SystemReportDataSource")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportDataSourceDataTable(ds.Tables("SystemReportDataSource")))
            End If
            If (Not (ds.Tables("vueSystemReportDataSourceField")) Is Nothing) Then
                MyBase.Tables.Add(New vueSystemReportDataSourceFieldDataTable(ds.Tables("vueSystemReportDataSourceField")))
            End If
            If (Not (ds.Tables("AccountReportColumn")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportColumnDataTable(ds.Tables("AccountReportColumn")))
            End If
            If (Not (ds.Tables("AccountReportDataSourceMapping")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportDataSourceMappingDataTable(ds.Tables("AccountReportDataSourceMapping")))
            End If
            If (Not (ds.Tables("AccountReportGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportGroupDataTable(ds.Tables("AccountReportGroup")))
            End If
            If (Not (ds.Tables("AccountReportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportSummaryDataTable(ds.Tables("AccountReportSummary")))
            End If
            If (Not (ds.Tables("SystemReportType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportTypeDataTable(ds.Tables("SystemReportType")))
            End If
            If (Not (ds.Tables("vueAccountReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportDataTable(ds.Tables("vueAccountReport")))
            End If
            If (Not (ds.Tables("vueAccountReportDataSourceMapping")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportDataSourceMappingDataTable(ds.Tables("vueAccountReportDataSourceMapping")))
            End If
            If (Not (ds.Tables("SystemReportFieldType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportFieldTypeDataTable(ds.Tables("SystemReportFieldType")))
            End If
            If (Not (ds.Tables("CountReportOrder")) Is Nothing) Then
                MyBase.Tables.Add(New CountReportOrderDataTable(ds.Tables("CountReportOrder")))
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
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            Me.ReadXmlSchema(schemaReader)
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountReport() As AccountReportDataTable
        Get
            Return Me.tableAccountReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountReportCategory() As AccountReportCategoryDataTable
        Get
            Return Me.tableAccountReportCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemReportCalculationType() As SystemReportCalculationTypeDataTable
        Get
            Return Me.tableSystemReportCalculationType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemReportDataSource() As SystemReportDataSourceDataTable
        Get
            Return Me.tableSystemReportDataSource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueSystemReportDataSourceField() As vueSystemReportDataSourceFieldDataTable
        Get
            Return Me.tablevueSystemReportDataSourceField
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountReportColumn() As AccountReportColumnDataTable
        Get
            Return Me.tableAccountReportColumn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountReportDataSourceMapping() As AccountReportDataSourceMappingDataTable
        Get
            Return Me.tableAccountReportDataSourceMapping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountReportGroup() As AccountReportGroupDataTable
        Get
            Return Me.tableAccountReportGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountReportSummary() As AccountReportSummaryDataTable
        Get
            Return Me.tableAccountReportSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemReportType() As SystemReportTypeDataTable
        Get
            Return Me.tableSystemReportType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountReport() As vueAccountReportDataTable
        Get
            Return Me.tablevueAccountReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountReportDataSourceMapping() As vueAccountReportDataSourceMappingDataTable
        Get
            Return Me.tablevueAccountReportDataSourceMapping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemReportFieldType() As SystemReportFieldTypeDataTable
        Get
            Return Me.tableSystemReportFieldType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CountReportOrder() As CountReportOrderDataTable
        Get
            Return Me.tableCountReportOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsReportDesign = CType(MyBase.Clone,dsReportDesign)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccountReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportDataTable(ds.Tables("AccountReport")))
            End If
            If (Not (ds.Tables("AccountReportCategory")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportCategoryDataTable(ds.Tables("AccountReportCategory")))
            End If
            If (Not (ds.Tables("SystemReportCalculationType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportCalculationTypeDataTable(ds.Tables("SystemReportCalculationType")))
            End If
            If (Not (ds.Tables("SystemReportDataSource")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportDataSourceDataTable(ds.Tables("SystemReportDataSource")))
            End If
            If (Not (ds.Tables("vueSystemReportDataSourceField")) Is Nothing) Then
                MyBase.Tables.Add(New vueSystemReportDataSourceFieldDataTable(ds.Tables("vueSystemReportDataSourceField")))
            End If
            If (Not (ds.Tables("AccountReportColumn")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportColumnDataTable(ds.Tables("AccountReportColumn")))
            End If
            If (Not (ds.Tables("AccountReportDataSourceMapping")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportDataSourceMappingDataTable(ds.Tables("AccountReportDataSourceMapping")))
            End If
            If (Not (ds.Tables("AccountReportGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportGroupDataTable(ds.Tables("AccountReportGroup")))
            End If
            If (Not (ds.Tables("AccountReportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New AccountReportSummaryDataTable(ds.Tables("AccountReportSummary")))
            End If
            If (Not (ds.Tables("SystemReportType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportTypeDataTable(ds.Tables("SystemReportType")))
            End If
            If (Not (ds.Tables("vueAccountReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportDataTable(ds.Tables("vueAccountReport")))
            End If
            If (Not (ds.Tables("vueAccountReportDataSourceMapping")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportDataSourceMappingDataTable(ds.Tables("vueAccountReportDataSourceMapping")))
            End If
            If (Not (ds.Tables("SystemReportFieldType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemReportFieldTypeDataTable(ds.Tables("SystemReportFieldType")))
            End If
            If (Not (ds.Tables("CountReportOrder")) Is Nothing) Then
                MyBase.Tables.Add(New CountReportOrderDataTable(ds.Tables("CountReportOrder")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccountReport = CType(MyBase.Tables("AccountReport"),AccountReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountReport) Is Nothing) Then
                Me.tableAccountReport.InitVars
            End If
        End If
        Me.tableAccountReportCategory = CType(MyBase.Tables("AccountReportCategory"),AccountReportCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountReportCategory) Is Nothing) Then
                Me.tableAccountReportCategory.InitVars
            End If
        End If
        Me.tableSystemReportCalculationType = CType(MyBase.Tables("SystemReportCalculationType"),SystemReportCalculationTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemReportCalculationType) Is Nothing) Then
                Me.tableSystemReportCalculationType.InitVars
            End If
        End If
        Me.tableSystemReportDataSource = CType(MyBase.Tables("SystemReportDataSource"),SystemReportDataSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemReportDataSource) Is Nothing) Then
                Me.tableSystemReportDataSource.InitVars
            End If
        End If
        Me.tablevueSystemReportDataSourceField = CType(MyBase.Tables("vueSystemReportDataSourceField"),vueSystemReportDataSourceFieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueSystemReportDataSourceField) Is Nothing) Then
                Me.tablevueSystemReportDataSourceField.InitVars
            End If
        End If
        Me.tableAccountReportColumn = CType(MyBase.Tables("AccountReportColumn"),AccountReportColumnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountReportColumn) Is Nothing) Then
                Me.tableAccountReportColumn.InitVars
            End If
        End If
        Me.tableAccountReportDataSourceMapping = CType(MyBase.Tables("AccountReportDataSourceMapping"),AccountReportDataSourceMappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountReportDataSourceMapping) Is Nothing) Then
                Me.tableAccountReportDataSourceMapping.InitVars
            End If
        End If
        Me.tableAccountReportGroup = CType(MyBase.Tables("AccountReportGroup"),AccountReportGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountReportGroup) Is Nothing) Then
                Me.tableAccountReportGroup.InitVars
            End If
        End If
        Me.tableAccountReportSummary = CType(MyBase.Tables("AccountReportSummary"),AccountReportSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountReportSummary) Is Nothing) Then
                Me.tableAccountReportSummary.InitVars
            End If
        End If
        Me.tableSystemReportType = CType(MyBase.Tables("SystemReportType"),SystemReportTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemReportType) Is Nothing) Then
                Me.tableSystemReportType.InitVars
            End If
        End If
        Me.tablevueAccountReport = CType(MyBase.Tables("vueAccountReport"),vueAccountReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountReport) Is Nothing) Then
                Me.tablevueAccountReport.InitVars
            End If
        End If
        Me.tablevueAccountReportDataSourceMapping = CType(MyBase.Tables("vueAccountReportDataSourceMapping"),vueAccountReportDataSourceMappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountReportDataSourceMapping) Is Nothing) Then
                Me.tablevueAccountReportDataSourceMapping.InitVars
            End If
        End If
        Me.tableSystemReportFieldType = CType(MyBase.Tables("SystemReportFieldType"),SystemReportFieldTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemReportFieldType) Is Nothing) Then
                Me.tableSystemReportFieldType.InitVars
            End If
        End If
        Me.tableCountReportOrder = CType(MyBase.Tables("CountReportOrder"),CountReportOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountReportOrder) Is Nothing) Then
                Me.tableCountReportOrder.InitVars
            End If
        End If
        Me.relationFK_AccountReportColumn_AccountReport = Me.Relations("FK_AccountReportColumn_AccountReport")
        Me.relationFK_AccountReportDataSourceMapping_AccountReport = Me.Relations("FK_AccountReportDataSourceMapping_AccountReport")
        Me.relationFK_AccountReportGroup_AccountReport = Me.Relations("FK_AccountReportGroup_AccountReport")
        Me.relationFK_AccountReportSummary_AccountReport = Me.Relations("FK_AccountReportSummary_AccountReport")
    End Sub
    
End Class
