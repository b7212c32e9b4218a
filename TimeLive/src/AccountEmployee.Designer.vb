Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountEmployee"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountEmployee
    Inherits Global.System.Data.DataSet
    
    Private tableAccountEmployee As AccountEmployeeDataTable
    
    Private tablevueAccountEmployee As vueAccountEmployeeDataTable
    
    Private tablevueTimeEntryApprovalEmployees As vueTimeEntryApprovalEmployeesDataTable
    
    Private tablevueExpenseEntryApprovalEmployees As vueExpenseEntryApprovalEmployeesDataTable
    
    Private tablevueAccountEmployeesWithPreference As vueAccountEmployeesWithPreferenceDataTable
    
    Private tablevueTimeOffApprovalEmployees As vueTimeOffApprovalEmployeesDataTable
    
    Private tablevueAccountEmployeeForQB As vueAccountEmployeeForQBDataTable
    
    Private tableEmployeeDepartment As EmployeeDepartmentDataTable
    
    Private tableEmployeeType As EmployeeTypeDataTable
    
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
            If (Not (ds.Tables("AccountEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeDataTable(ds.Tables("AccountEmployee")))
            End If
            If (Not (ds.Tables("vueAccountEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeDataTable(ds.Tables("vueAccountEmployee")))
            End If
            If (Not (ds.Tables("vueTimeEntryApprovalEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeEntryApprovalEmployeesDataTable(ds.Tables("vueTimeEntryApprovalEmployees")))
            End If
            If (Not (ds.Tables("vueExpenseEntryApprovalEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueExpenseEntryApprovalEmployeesDataTable(ds.Tables("vueExpenseEntryApprovalEmployees")))
            End If
            If (Not (ds.Tables("vueAccountEmployeesWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeesWithPreferenceDataTable(ds.Tables("vueAccountEmployeesWithPreference")))
            End If
            If (Not (ds.Tables("vueTimeOffApprovalEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeOffApprovalEmployeesDataTable(ds.Tables("vueTimeOffApprovalEmployees")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeForQB")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeForQBDataTable(ds.Tables("vueAccountEmployeeForQB")))
            End If
            If (Not (ds.Tables("EmployeeDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDepartmentDataTable(ds.Tables("EmployeeDepartment")))
            End If
            If (Not (ds.Tables("EmployeeType")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeTypeDataTable(ds.Tables("EmployeeType")))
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
    Public ReadOnly Property _AccountEmployee() As AccountEmployeeDataTable
        Get
            Return Me.tableAccountEmployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployee() As vueAccountEmployeeDataTable
        Get
            Return Me.tablevueAccountEmployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueTimeEntryApprovalEmployees() As vueTimeEntryApprovalEmployeesDataTable
        Get
            Return Me.tablevueTimeEntryApprovalEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueExpenseEntryApprovalEmployees() As vueExpenseEntryApprovalEmployeesDataTable
        Get
            Return Me.tablevueExpenseEntryApprovalEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeesWithPreference() As vueAccountEmployeesWithPreferenceDataTable
        Get
            Return Me.tablevueAccountEmployeesWithPreference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueTimeOffApprovalEmployees() As vueTimeOffApprovalEmployeesDataTable
        Get
            Return Me.tablevueTimeOffApprovalEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeForQB() As vueAccountEmployeeForQBDataTable
        Get
            Return Me.tablevueAccountEmployeeForQB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeDepartment() As EmployeeDepartmentDataTable
        Get
            Return Me.tableEmployeeDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeType() As EmployeeTypeDataTable
        Get
            Return Me.tableEmployeeType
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
        Dim cln As AccountEmployee = CType(MyBase.Clone,AccountEmployee)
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
            If (Not (ds.Tables("AccountEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeDataTable(ds.Tables("AccountEmployee")))
            End If
            If (Not (ds.Tables("vueAccountEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeDataTable(ds.Tables("vueAccountEmployee")))
            End If
            If (Not (ds.Tables("vueTimeEntryApprovalEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeEntryApprovalEmployeesDataTable(ds.Tables("vueTimeEntryApprovalEmployees")))
            End If
            If (Not (ds.Tables("vueExpenseEntryApprovalEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueExpenseEntryApprovalEmployeesDataTable(ds.Tables("vueExpenseEntryApprovalEmployees")))
            End If
            If (Not (ds.Tables("vueAccountEmployeesWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeesWithPreferenceDataTable(ds.Tables("vueAccountEmployeesWithPreference")))
            End If
            If (Not (ds.Tables("vueTimeOffApprovalEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeOffApprovalEmployeesDataTable(ds.Tables("vueTimeOffApprovalEmployees")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeForQB")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeForQBDataTable(ds.Tables("vueAccountEmployeeForQB")))
            End If
            If (Not (ds.Tables("EmployeeDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDepartmentDataTable(ds.Tables("EmployeeDepartment")))
            End If
            If (Not (ds.Tables("EmployeeType")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeTypeDataTable(ds.Tables("EmployeeType")))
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
        Me.tableAccountEmployee = CType(MyBase.Tables("AccountEmployee"),AccountEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployee) Is Nothing) Then
                Me.tableAccountEmployee.InitVars
            End If
        End If
        Me.tablevueAccountEmployee = CType(MyBase.Tables("vueAccountEmployee"),vueAccountEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployee) Is Nothing) Then
                Me.tablevueAccountEmployee.InitVars
            End If
        End If
        Me.tablevueTimeEntryApprovalEmployees = CType(MyBase.Tables("vueTimeEntryApprovalEmployees"),vueTimeEntryApprovalEmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimeEntryApprovalEmployees) Is Nothing) Then
                Me.tablevueTimeEntryApprovalEmployees.InitVars
            End If
        End If
        Me.tablevueExpenseEntryApprovalEmployees = CType(MyBase.Tables("vueExpenseEntryApprovalEmployees"),vueExpenseEntryApprovalEmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueExpenseEntryApprovalEmployees) Is Nothing) Then
                Me.tablevueExpenseEntryApprovalEmployees.InitVars
            End If
        End If
        Me.tablevueAccountEmployeesWithPreference = CType(MyBase.Tables("vueAccountEmployeesWithPreference"),vueAccountEmployeesWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeesWithPreference) Is Nothing) Then
                Me.tablevueAccountEmployeesWithPreference.InitVars
            End If
        End If
        Me.tablevueTimeOffApprovalEmployees = CType(MyBase.Tables("vueTimeOffApprovalEmployees"),vueTimeOffApprovalEmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimeOffApprovalEmployees) Is Nothing) Then
                Me.tablevueTimeOffApprovalEmployees.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeForQB = CType(MyBase.Tables("vueAccountEmployeeForQB"),vueAccountEmployeeForQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeForQB) Is Nothing) Then
                Me.tablevueAccountEmployeeForQB.InitVars
            End If
        End If
        Me.tableEmployeeDepartment = CType(MyBase.Tables("EmployeeDepartment"),EmployeeDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeDepartment) Is Nothing) Then
                Me.tableEmployeeDepartment.InitVars
            End If
        End If
        Me.tableEmployeeType = CType(MyBase.Tables("EmployeeType"),EmployeeTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeType) Is Nothing) Then
                Me.tableEmployeeType.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountEmployee"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountEmployee.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountEmployee = New AccountEmployeeDataTable
        MyBase.Tables.Add(Me.tableAccountEmployee)
        Me.tablevueAccountEmployee = New vueAccountEmployeeDataTable
        MyBase.Tables.Add(Me.tablevueAccountEmployee)
        Me.tablevueTimeEntryApprovalEmployees = New vueTimeEntryApprovalEmployeesDataTable
        MyBase.Tables.Add(Me.tablevueTimeEntryApprovalEmployees)
        Me.tablevueExpenseEntryApprovalEmployees = New vueExpenseEntryApprovalEmployeesDataTable
        MyBase.Tables.Add(Me.tablevueExpenseEntryApprovalEmployees)
        Me.tablevueAccountEmployeesWithPreference = New vueAccountEmployeesWithPreferenceDataTable
        MyBase.Tables.Add(Me.tablevueAccountEmployeesWithPreference)
        Me.tablevueTimeOffApprovalEmployees = New vueTimeOffApprovalEmployeesDataTable
        MyBase.Tables.Add(Me.tablevueTimeOffApprovalEmployees)
        Me.tablevueAccountEmployeeForQB = New vueAccountEmployeeForQBDataTable
        MyBase.Tables.Add(Me.tablevueAccountEmployeeForQB)
        Me.tableEmployeeDepartment = New EmployeeDepartmentDataTable
        MyBase.Tables.Add(Me.tableEmployeeDepartment)
        Me.tableEmployeeType = New EmployeeTypeDataTable
        MyBase.Tables.Add(Me.tableEmployeeType)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_AccountEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueTimeEntryApprovalEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueExpenseEntryApprovalEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountEmployeesWithPreference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueTimeOffApprovalEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountEmployeeForQB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeeDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeeType() As Boolean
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
        Dim ds As AccountEmployee = New AccountEmployee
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
End Class
