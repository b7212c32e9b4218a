'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReportFilterSource"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsReportFilterSource
    Inherits Global.System.Data.DataSet
    
    Private tableEmployeeFilter As EmployeeFilterDataTable
    
    Private tableDepartmentFilter As DepartmentFilterDataTable
    
    Private tableProjectFilter As ProjectFilterDataTable
    
    Private tableLocationFilter As LocationFilterDataTable
    
    Private tableClientFilter As ClientFilterDataTable
    
    Private tableProjectTaskFilter As ProjectTaskFilterDataTable
    
    Private tableExpenseTypeFilter As ExpenseTypeFilterDataTable
    
    Private tableExpenseFilter As ExpenseFilterDataTable
    
    Private tableRoleFilter As RoleFilterDataTable
    
    Private tableStatusFilter As StatusFilterDataTable
    
    Private tableCurrencyFilter As CurrencyFilterDataTable
    
    Private tableTaskTypeFilter As TaskTypeFilterDataTable
    
    Private tablePriorityFilter As PriorityFilterDataTable
    
    Private tableApprovedByTimeEntryFilter As ApprovedByTimeEntryFilterDataTable
    
    Private tableApprovedByExpenseFilter As ApprovedByExpenseFilterDataTable
    
    Private tableProjectTypeFilter As ProjectTypeFilterDataTable
    
    Private tableTimeOffTypeFilter As TimeOffTypeFilterDataTable
    
    Private tableTimeOffPolicyFilter As TimeOffPolicyFilterDataTable
    
    Private tableWorkTypeFilter As WorkTypeFilterDataTable
    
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
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("EmployeeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeFilterDataTable(ds.Tables("EmployeeFilter")))
            End If
            If (Not (ds.Tables("DepartmentFilter")) Is Nothing) Then
                MyBase.Tables.Add(New DepartmentFilterDataTable(ds.Tables("DepartmentFilter")))
            End If
            If (Not (ds.Tables("ProjectFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectFilterDataTable(ds.Tables("ProjectFilter")))
            End If
            If (Not (ds.Tables("LocationFilter")) Is Nothing) Then
                MyBase.Tables.Add(New LocationFilterDataTable(ds.Tables("LocationFilter")))
            End If
            If (Not (ds.Tables("ClientFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ClientFilterDataTable(ds.Tables("ClientFilter")))
            End If
            If (Not (ds.Tables("ProjectTaskFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTaskFilterDataTable(ds.Tables("ProjectTaskFilter")))
            End If
            If (Not (ds.Tables("ExpenseTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseTypeFilterDataTable(ds.Tables("ExpenseTypeFilter")))
            End If
            If (Not (ds.Tables("ExpenseFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseFilterDataTable(ds.Tables("ExpenseFilter")))
            End If
            If (Not (ds.Tables("RoleFilter")) Is Nothing) Then
                MyBase.Tables.Add(New RoleFilterDataTable(ds.Tables("RoleFilter")))
            End If
            If (Not (ds.Tables("StatusFilter")) Is Nothing) Then
                MyBase.Tables.Add(New StatusFilterDataTable(ds.Tables("StatusFilter")))
            End If
            If (Not (ds.Tables("CurrencyFilter")) Is Nothing) Then
                MyBase.Tables.Add(New CurrencyFilterDataTable(ds.Tables("CurrencyFilter")))
            End If
            If (Not (ds.Tables("TaskTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New TaskTypeFilterDataTable(ds.Tables("TaskTypeFilter")))
            End If
            If (Not (ds.Tables("PriorityFilter")) Is Nothing) Then
                MyBase.Tables.Add(New PriorityFilterDataTable(ds.Tables("PriorityFilter")))
            End If
            If (Not (ds.Tables("ApprovedByTimeEntryFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ApprovedByTimeEntryFilterDataTable(ds.Tables("ApprovedByTimeEntryFilter")))
            End If
            If (Not (ds.Tables("ApprovedByExpenseFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ApprovedByExpenseFilterDataTable(ds.Tables("ApprovedByExpenseFilter")))
            End If
            If (Not (ds.Tables("ProjectTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTypeFilterDataTable(ds.Tables("ProjectTypeFilter")))
            End If
            If (Not (ds.Tables("TimeOffTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New TimeOffTypeFilterDataTable(ds.Tables("TimeOffTypeFilter")))
            End If
            If (Not (ds.Tables("TimeOffPolicyFilter")) Is Nothing) Then
                MyBase.Tables.Add(New TimeOffPolicyFilterDataTable(ds.Tables("TimeOffPolicyFilter")))
            End If
            If (Not (ds.Tables("WorkTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New WorkTypeFilterDataTable(ds.Tables("WorkTypeFilter")))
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
    Public ReadOnly Property EmployeeFilter() As EmployeeFilterDataTable
        Get
            Return Me.tableEmployeeFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DepartmentFilter() As DepartmentFilterDataTable
        Get
            Return Me.tableDepartmentFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectFilter() As ProjectFilterDataTable
        Get
            Return Me.tableProjectFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LocationFilter() As LocationFilterDataTable
        Get
            Return Me.tableLocationFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientFilter() As ClientFilterDataTable
        Get
            Return Me.tableClientFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectTaskFilter() As ProjectTaskFilterDataTable
        Get
            Return Me.tableProjectTaskFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseTypeFilter() As ExpenseTypeFilterDataTable
        Get
            Return Me.tableExpenseTypeFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseFilter() As ExpenseFilterDataTable
        Get
            Return Me.tableExpenseFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RoleFilter() As RoleFilterDataTable
        Get
            Return Me.tableRoleFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatusFilter() As StatusFilterDataTable
        Get
            Return Me.tableStatusFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrencyFilter() As CurrencyFilterDataTable
        Get
            Return Me.tableCurrencyFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaskTypeFilter() As TaskTypeFilterDataTable
        Get
            Return Me.tableTaskTypeFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PriorityFilter() As PriorityFilterDataTable
        Get
            Return Me.tablePriorityFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ApprovedByTimeEntryFilter() As ApprovedByTimeEntryFilterDataTable
        Get
            Return Me.tableApprovedByTimeEntryFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ApprovedByExpenseFilter() As ApprovedByExpenseFilterDataTable
        Get
            Return Me.tableApprovedByExpenseFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectTypeFilter() As ProjectTypeFilterDataTable
        Get
            Return Me.tableProjectTypeFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TimeOffTypeFilter() As TimeOffTypeFilterDataTable
        Get
            Return Me.tableTimeOffTypeFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TimeOffPolicyFilter() As TimeOffPolicyFilterDataTable
        Get
            Return Me.tableTimeOffPolicyFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkTypeFilter() As WorkTypeFilterDataTable
        Get
            Return Me.tableWorkTypeFilter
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
        Dim cln As dsReportFilterSource = CType(MyBase.Clone,dsReportFilterSource)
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
            If (Not (ds.Tables("EmployeeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeFilterDataTable(ds.Tables("EmployeeFilter")))
            End If
            If (Not (ds.Tables("DepartmentFilter")) Is Nothing) Then
                MyBase.Tables.Add(New DepartmentFilterDataTable(ds.Tables("DepartmentFilter")))
            End If
            If (Not (ds.Tables("ProjectFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectFilterDataTable(ds.Tables("ProjectFilter")))
            End If
            If (Not (ds.Tables("LocationFilter")) Is Nothing) Then
                MyBase.Tables.Add(New LocationFilterDataTable(ds.Tables("LocationFilter")))
            End If
            If (Not (ds.Tables("ClientFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ClientFilterDataTable(ds.Tables("ClientFilter")))
            End If
            If (Not (ds.Tables("ProjectTaskFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTaskFilterDataTable(ds.Tables("ProjectTaskFilter")))
            End If
            If (Not (ds.Tables("ExpenseTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseTypeFilterDataTable(ds.Tables("ExpenseTypeFilter")))
            End If
            If (Not (ds.Tables("ExpenseFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseFilterDataTable(ds.Tables("ExpenseFilter")))
            End If
            If (Not (ds.Tables("RoleFilter")) Is Nothing) Then
                MyBase.Tables.Add(New RoleFilterDataTable(ds.Tables("RoleFilter")))
            End If
            If (Not (ds.Tables("StatusFilter")) Is Nothing) Then
                MyBase.Tables.Add(New StatusFilterDataTable(ds.Tables("StatusFilter")))
            End If
            If (Not (ds.Tables("CurrencyFilter")) Is Nothing) Then
                MyBase.Tables.Add(New CurrencyFilterDataTable(ds.Tables("CurrencyFilter")))
            End If
            If (Not (ds.Tables("TaskTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New TaskTypeFilterDataTable(ds.Tables("TaskTypeFilter")))
            End If
            If (Not (ds.Tables("PriorityFilter")) Is Nothing) Then
                MyBase.Tables.Add(New PriorityFilterDataTable(ds.Tables("PriorityFilter")))
            End If
            If (Not (ds.Tables("ApprovedByTimeEntryFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ApprovedByTimeEntryFilterDataTable(ds.Tables("ApprovedByTimeEntryFilter")))
            End If
            If (Not (ds.Tables("ApprovedByExpenseFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ApprovedByExpenseFilterDataTable(ds.Tables("ApprovedByExpenseFilter")))
            End If
            If (Not (ds.Tables("ProjectTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTypeFilterDataTable(ds.Tables("ProjectTypeFilter")))
            End If
            If (Not (ds.Tables("TimeOffTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New TimeOffTypeFilterDataTable(ds.Tables("TimeOffTypeFilter")))
            End If
            If (Not (ds.Tables("TimeOffPolicyFilter")) Is Nothing) Then
                MyBase.Tables.Add(New TimeOffPolicyFilterDataTable(ds.Tables("TimeOffPolicyFilter")))
            End If
            If (Not (ds.Tables("WorkTypeFilter")) Is Nothing) Then
                MyBase.Tables.Add(New WorkTypeFilterDataTable(ds.Tables("WorkTypeFilter")))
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
    
End Class
