'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountHolidayType"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountHolidayType
    Inherits Global.System.Data.DataSet
    
    Private tablevueAccountHolidayType As vueAccountHolidayTypeDataTable
    
    Private tableAccountHolidayTypeDetail As AccountHolidayTypeDetailDataTable
    
    Private tablevueAccountHolidayTypeDetail As vueAccountHolidayTypeDetailDataTable
    
    Private tableHolidayYear As HolidayYearDataTable
    
    Private tablevueAccountHolidaySelect As vueAccountHolidaySelectDataTable
    
    Private tableMasterHolidayTypeDetail As MasterHolidayTypeDetailDataTable
    
    Private tableAccountHolidayType As AccountHolidayTypeDataTable
    
    Private tablevueAccountHolidayEmployee As vueAccountHolidayEmployeeDataTable
    
    Private tablevueAccountEmployeeHolidayTypesWithDetail As vueAccountEmployeeHolidayTypesWithDetailDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("vueAccountHolidayType")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidayTypeDataTable(ds.Tables("vueAccountHolidayType")))
            End If
            If (Not (ds.Tables("AccountHolidayTypeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New AccountHolidayTypeDetailDataTable(ds.Tables("AccountHolidayTypeDetail")))
            End If
            If (Not (ds.Tables("vueAccountHolidayTypeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidayTypeDetailDataTable(ds.Tables("vueAccountHolidayTypeDetail")))
            End If
            If (Not (ds.Tables("HolidayYear")) Is Nothing) Then
                MyBase.Tables.Add(New HolidayYearDataTable(ds.Tables("HolidayYear")))
            End If
            If (Not (ds.Tables("vueAccountHolidaySelect")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidaySelectDataTable(ds.Tables("vueAccountHolidaySelect")))
            End If
            If (Not (ds.Tables("MasterHolidayTypeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New MasterHolidayTypeDetailDataTable(ds.Tables("MasterHolidayTypeDetail")))
            End If
            If (Not (ds.Tables("AccountHolidayType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountHolidayTypeDataTable(ds.Tables("AccountHolidayType")))
            End If
            If (Not (ds.Tables("vueAccountHolidayEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidayEmployeeDataTable(ds.Tables("vueAccountHolidayEmployee")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeHolidayTypesWithDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeHolidayTypesWithDetailDataTable(ds.Tables("vueAccountEmployeeHolidayTypesWithDetail")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountHolidayType() As vueAccountHolidayTypeDataTable
        Get
            Return Me.tablevueAccountHolidayType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountHolidayTypeDetail() As AccountHolidayTypeDetailDataTable
        Get
            Return Me.tableAccountHolidayTypeDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountHolidayTypeDetail() As vueAccountHolidayTypeDetailDataTable
        Get
            Return Me.tablevueAccountHolidayTypeDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HolidayYear() As HolidayYearDataTable
        Get
            Return Me.tableHolidayYear
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountHolidaySelect() As vueAccountHolidaySelectDataTable
        Get
            Return Me.tablevueAccountHolidaySelect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterHolidayTypeDetail() As MasterHolidayTypeDetailDataTable
        Get
            Return Me.tableMasterHolidayTypeDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _AccountHolidayType() As AccountHolidayTypeDataTable
        Get
            Return Me.tableAccountHolidayType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountHolidayEmployee() As vueAccountHolidayEmployeeDataTable
        Get
            Return Me.tablevueAccountHolidayEmployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeHolidayTypesWithDetail() As vueAccountEmployeeHolidayTypesWithDetailDataTable
        Get
            Return Me.tablevueAccountEmployeeHolidayTypesWithDetail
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
        Dim cln As AccountHolidayType = CType(MyBase.Clone,AccountHolidayType)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("vueAccountHolidayType")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidayTypeDataTable(ds.Tables("vueAccountHolidayType")))
            End If
            If (Not (ds.Tables("AccountHolidayTypeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New AccountHolidayTypeDetailDataTable(ds.Tables("AccountHolidayTypeDetail")))
            End If
            If (Not (ds.Tables("vueAccountHolidayTypeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidayTypeDetailDataTable(ds.Tables("vueAccountHolidayTypeDetail")))
            End If
            If (Not (ds.Tables("HolidayYear")) Is Nothing) Then
                MyBase.Tables.Add(New HolidayYearDataTable(ds.Tables("HolidayYear")))
            End If
            If (Not (ds.Tables("vueAccountHolidaySelect")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidaySelectDataTable(ds.Tables("vueAccountHolidaySelect")))
            End If
            If (Not (ds.Tables("MasterHolidayTypeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New MasterHolidayTypeDetailDataTable(ds.Tables("MasterHolidayTypeDetail")))
            End If
            If (Not (ds.Tables("AccountHolidayType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountHolidayTypeDataTable(ds.Tables("AccountHolidayType")))
            End If
            If (Not (ds.Tables("vueAccountHolidayEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountHolidayEmployeeDataTable(ds.Tables("vueAccountHolidayEmployee")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeHolidayTypesWithDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeHolidayTypesWithDetailDataTable(ds.Tables("vueAccountEmployeeHolidayTypesWithDetail")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablevueAccountHolidayType = CType(MyBase.Tables("vueAccountHolidayType"),vueAccountHolidayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountHolidayType) Is Nothing) Then
                Me.tablevueAccountHolidayType.InitVars
            End If
        End If
        Me.tableAccountHolidayTypeDetail = CType(MyBase.Tables("AccountHolidayTypeDetail"),AccountHolidayTypeDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountHolidayTypeDetail) Is Nothing) Then
                Me.tableAccountHolidayTypeDetail.InitVars
            End If
        End If
        Me.tablevueAccountHolidayTypeDetail = CType(MyBase.Tables("vueAccountHolidayTypeDetail"),vueAccountHolidayTypeDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountHolidayTypeDetail) Is Nothing) Then
                Me.tablevueAccountHolidayTypeDetail.InitVars
            End If
        End If
        Me.tableHolidayYear = CType(MyBase.Tables("HolidayYear"),HolidayYearDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHolidayYear) Is Nothing) Then
                Me.tableHolidayYear.InitVars
            End If
        End If
        Me.tablevueAccountHolidaySelect = CType(MyBase.Tables("vueAccountHolidaySelect"),vueAccountHolidaySelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountHolidaySelect) Is Nothing) Then
                Me.tablevueAccountHolidaySelect.InitVars
            End If
        End If
        Me.tableMasterHolidayTypeDetail = CType(MyBase.Tables("MasterHolidayTypeDetail"),MasterHolidayTypeDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterHolidayTypeDetail) Is Nothing) Then
                Me.tableMasterHolidayTypeDetail.InitVars
            End If
        End If
        Me.tableAccountHolidayType = CType(MyBase.Tables("AccountHolidayType"),AccountHolidayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountHolidayType) Is Nothing) Then
                Me.tableAccountHolidayType.InitVars
            End If
        End If
        Me.tablevueAccountHolidayEmployee = CType(MyBase.Tables("vueAccountHolidayEmployee"),vueAccountHolidayEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountHolidayEmployee) Is Nothing) Then
                Me.tablevueAccountHolidayEmployee.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeHolidayTypesWithDetail = CType(MyBase.Tables("vueAccountEmployeeHolidayTypesWithDetail"),vueAccountEmployeeHolidayTypesWithDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeHolidayTypesWithDetail) Is Nothing) Then
                Me.tablevueAccountEmployeeHolidayTypesWithDetail.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountHolidayType"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountHolidayType.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevueAccountHolidayType = New vueAccountHolidayTypeDataTable
        MyBase.Tables.Add(Me.tablevueAccountHolidayType)
        Me.tableAccountHolidayTypeDetail = New AccountHolidayTypeDetailDataTable
        MyBase.Tables.Add(Me.tableAccountHolidayTypeDetail)
        Me.tablevueAccountHolidayTypeDetail = New vueAccountHolidayTypeDetailDataTable
        MyBase.Tables.Add(Me.tablevueAccountHolidayTypeDetail)
        Me.tableHolidayYear = New HolidayYearDataTable
        MyBase.Tables.Add(Me.tableHolidayYear)
        Me.tablevueAccountHolidaySelect = New vueAccountHolidaySelectDataTable
        MyBase.Tables.Add(Me.tablevueAccountHolidaySelect)
        Me.tableMasterHolidayTypeDetail = New MasterHolidayTypeDetailDataTable
        MyBase.Tables.Add(Me.tableMasterHolidayTypeDetail)
        Me.tableAccountHolidayType = New AccountHolidayTypeDataTable
        MyBase.Tables.Add(Me.tableAccountHolidayType)
        Me.tablevueAccountHolidayEmployee = New vueAccountHolidayEmployeeDataTable
        MyBase.Tables.Add(Me.tablevueAccountHolidayEmployee)
        Me.tablevueAccountEmployeeHolidayTypesWithDetail = New vueAccountEmployeeHolidayTypesWithDetailDataTable
        MyBase.Tables.Add(Me.tablevueAccountEmployeeHolidayTypesWithDetail)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountHolidayType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountHolidayTypeDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountHolidayTypeDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHolidayYear() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountHolidaySelect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMasterHolidayTypeDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_AccountHolidayType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountHolidayEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountEmployeeHolidayTypesWithDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AccountHolidayType = New AccountHolidayType
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vueAccountHolidayTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountHolidayTypeRow)
        
        Private columnAccountHolidayTypeId As Global.System.Data.DataColumn
        
        Private columnMasterHolidayTypeId As Global.System.Data.DataColumn
        
        Private columnAccountHolidayType As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnIsDisabled As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountHolidayType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountHolidayTypeRowChanging As vueAccountHolidayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountHolidayTypeRowChanged As vueAccountHolidayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountHolidayTypeRowDeleting As vueAccountHolidayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountHolidayTypeRowDeleted As vueAccountHolidayTypeRowChangeEventHandler
        
    End Class
    
End Class
