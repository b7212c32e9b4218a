'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountEmployeeTimeOffRequest"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountEmployeeTimeOffRequest
    Inherits Global.System.Data.DataSet
    
    Private tableAccountEmployeeTimeOffRequest As AccountEmployeeTimeOffRequestDataTable
    
    Private tablevueAccountEmployeeTimeOffRequest As vueAccountEmployeeTimeOffRequestDataTable
    
    Private tablevueAccountEmployeeTimeOffRequestApprovalPending As vueAccountEmployeeTimeOffRequestApprovalPendingDataTable
    
    Private tableAccountEmployeeTimeOffRequestApproval As AccountEmployeeTimeOffRequestApprovalDataTable
    
    Private tablevueAccountEmployeeTimeOffRequestApprovedEmail As vueAccountEmployeeTimeOffRequestApprovedEmailDataTable
    
    Private tablevueAccountEmployeeTimeOffRequestRejectedEmail As vueAccountEmployeeTimeOffRequestRejectedEmailDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff As vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId As vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeIdDataTable
    
    Private tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference As vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceDataTable
    
    Private tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId As vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable
    
    Private relationFK_AccountEmployeeTimeOffRequestApproval_AccountEmployeeTimeOffRequest As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AccountEmployeeTimeOffRequest")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestDataTable(ds.Tables("AccountEmployeeTimeOffRequest")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequest")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestDataTable(ds.Tables("vueAccountEmployeeTimeOffRequest")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPending")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovalPendingDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPending")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffRequestApproval")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestApprovalDataTable(ds.Tables("AccountEmployeeTimeOffRequestApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovedEmailDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovedEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestRejectedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestRejectedEmailDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestRejectedEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeIdDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")))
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
    Public ReadOnly Property _AccountEmployeeTimeOffRequest() As AccountEmployeeTimeOffRequestDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffRequest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeOffRequest() As vueAccountEmployeeTimeOffRequestDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeOffRequest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeOffRequestApprovalPending() As vueAccountEmployeeTimeOffRequestApprovalPendingDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeOffRequestApprovalPending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffRequestApproval() As AccountEmployeeTimeOffRequestApprovalDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffRequestApproval
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeOffRequestApprovedEmail() As vueAccountEmployeeTimeOffRequestApprovedEmailDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeOffRequestRejectedEmail() As vueAccountEmployeeTimeOffRequestRejectedEmailDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeOffRequestRejectedEmail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff() As vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId() As vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeIdDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference() As vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId() As vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId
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
        Dim cln As AccountEmployeeTimeOffRequest = CType(MyBase.Clone,AccountEmployeeTimeOffRequest)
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
            If (Not (ds.Tables("AccountEmployeeTimeOffRequest")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestDataTable(ds.Tables("AccountEmployeeTimeOffRequest")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequest")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestDataTable(ds.Tables("vueAccountEmployeeTimeOffRequest")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPending")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovalPendingDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPending")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffRequestApproval")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestApprovalDataTable(ds.Tables("AccountEmployeeTimeOffRequestApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovedEmailDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovedEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestRejectedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestRejectedEmailDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestRejectedEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeIdDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable(ds.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")))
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
        Me.tableAccountEmployeeTimeOffRequest = CType(MyBase.Tables("AccountEmployeeTimeOffRequest"),AccountEmployeeTimeOffRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffRequest) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffRequest.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeOffRequest = CType(MyBase.Tables("vueAccountEmployeeTimeOffRequest"),vueAccountEmployeeTimeOffRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeOffRequest) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeOffRequest.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeOffRequestApprovalPending = CType(MyBase.Tables("vueAccountEmployeeTimeOffRequestApprovalPending"),vueAccountEmployeeTimeOffRequestApprovalPendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeOffRequestApprovalPending) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffRequestApproval = CType(MyBase.Tables("AccountEmployeeTimeOffRequestApproval"),AccountEmployeeTimeOffRequestApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffRequestApproval) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffRequestApproval.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail = CType(MyBase.Tables("vueAccountEmployeeTimeOffRequestApprovedEmail"),vueAccountEmployeeTimeOffRequestApprovedEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeOffRequestRejectedEmail = CType(MyBase.Tables("vueAccountEmployeeTimeOffRequestRejectedEmail"),vueAccountEmployeeTimeOffRequestRejectedEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeOffRequestRejectedEmail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeOffRequestRejectedEmail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff"),vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId"),vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOffGroupByApproverEmployeeId.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference = CType(MyBase.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference"),vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId = CType(MyBase.Tables("vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId"),vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId.InitVars
            End If
        End If
        Me.relationFK_AccountEmployeeTimeOffRequestApproval_AccountEmployeeTimeOffRequest = Me.Relations("FK_AccountEmployeeTimeOffRequestApproval_AccountEmployeeTimeOffRequest")
    End Sub
    
End Class
