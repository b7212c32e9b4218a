<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountExpenseEntry"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class AccountExpenseEntry
    Inherits Global.System.Data.DataSet
    
    Private tablevueAccountExpenseEntryStatus As vueAccountExpenseEntryStatusDataTable
    
    Private tableAccountEmployeeExpenseSheet As AccountEmployeeExpenseSheetDataTable
    
    Private tablevueAccountEmployeeExpenseSheet As vueAccountEmployeeExpenseSheetDataTable
    
    Private tablevueAccountExpenseEntryApprovedEmailGroup As vueAccountExpenseEntryApprovedEmailGroupDataTable
    
    Private tablevueAccountExpenseEntryRejectedEmailGroup As vueAccountExpenseEntryRejectedEmailGroupDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployeesDataTable
    
    Private tablevueAccountExpenseEntryWithLastStatusReadOnly As vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
    
    Private tablevueAccountReimbursementCurrency As vueAccountReimbursementCurrencyDataTable
    
    Private tablevueAccountEmployeeExpenseSheetApprovalDetail As vueAccountEmployeeExpenseSheetApprovalDetailDataTable
    
    Private tablevueAccountExpenseEntryForQB As vueAccountExpenseEntryForQBDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingSummary As vueAccountExpenseEntryApprovalPendingSummaryDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference As vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped As vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGroupedDataTable
    
    Private tablevueAccountExpenseEntryRejectedEmailToApprover As vueAccountExpenseEntryRejectedEmailToApproverDataTable
    
    Private tablevueAccountExpenseEntryApprovedEmailToApprover As vueAccountExpenseEntryApprovedEmailToApproverDataTable
    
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
            If (Not (ds.Tables("vueAccountExpenseEntryStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryStatusDataTable(ds.Tables("vueAccountExpenseEntryStatus")))
            End If
            If (Not (ds.Tables("AccountEmployeeExpenseSheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeExpenseSheetDataTable(ds.Tables("AccountEmployeeExpenseSheet")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeExpenseSheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeExpenseSheetDataTable(ds.Tables("vueAccountEmployeeExpenseSheet")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovedEmailGroup")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovedEmailGroupDataTable(ds.Tables("vueAccountExpenseEntryApprovedEmailGroup")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryRejectedEmailGroup")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryRejectedEmailGroupDataTable(ds.Tables("vueAccountExpenseEntryRejectedEmailGroup")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployeesDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryWithLastStatusReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryWithLastStatusReadOnlyDataTable(ds.Tables("vueAccountExpenseEntryWithLastStatusReadOnly")))
            End If
            If (Not (ds.Tables("vueAccountReimbursementCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReimbursementCurrencyDataTable(ds.Tables("vueAccountReimbursementCurrency")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeExpenseSheetApprovalDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeExpenseSheetApprovalDetailDataTable(ds.Tables("vueAccountEmployeeExpenseSheetApprovalDetail")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryForQB")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryForQBDataTable(ds.Tables("vueAccountExpenseEntryForQB")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingSummaryDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingSummary")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreference")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGroupedDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryRejectedEmailToApprover")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryRejectedEmailToApproverDataTable(ds.Tables("vueAccountExpenseEntryRejectedEmailToApprover")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovedEmailToApprover")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovedEmailToApproverDataTable(ds.Tables("vueAccountExpenseEntryApprovedEmailToApprover")))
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
    Public ReadOnly Property vueAccountExpenseEntryStatus() As vueAccountExpenseEntryStatusDataTable
        Get
            Return Me.tablevueAccountExpenseEntryStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeExpenseSheet() As AccountEmployeeExpenseSheetDataTable
        Get
            Return Me.tableAccountEmployeeExpenseSheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeExpenseSheet() As vueAccountEmployeeExpenseSheetDataTable
        Get
            Return Me.tablevueAccountEmployeeExpenseSheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovedEmailGroup() As vueAccountExpenseEntryApprovedEmailGroupDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovedEmailGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryRejectedEmailGroup() As vueAccountExpenseEntryRejectedEmailGroupDataTable
        Get
            Return Me.tablevueAccountExpenseEntryRejectedEmailGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet() As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees() As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployeesDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryWithLastStatusReadOnly() As vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
        Get
            Return Me.tablevueAccountExpenseEntryWithLastStatusReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountReimbursementCurrency() As vueAccountReimbursementCurrencyDataTable
        Get
            Return Me.tablevueAccountReimbursementCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeExpenseSheetApprovalDetail() As vueAccountEmployeeExpenseSheetApprovalDetailDataTable
        Get
            Return Me.tablevueAccountEmployeeExpenseSheetApprovalDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryForQB() As vueAccountExpenseEntryForQBDataTable
        Get
            Return Me.tablevueAccountExpenseEntryForQB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovalPendingSummary() As vueAccountExpenseEntryApprovalPendingSummaryDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovalPendingSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped() As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovalPendingEmailInstantWithPreference() As vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped() As vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGroupedDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryRejectedEmailToApprover() As vueAccountExpenseEntryRejectedEmailToApproverDataTable
        Get
            Return Me.tablevueAccountExpenseEntryRejectedEmailToApprover
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseEntryApprovedEmailToApprover() As vueAccountExpenseEntryApprovedEmailToApproverDataTable
        Get
            Return Me.tablevueAccountExpenseEntryApprovedEmailToApprover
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
        Dim cln As AccountExpenseEntry = CType(MyBase.Clone,AccountExpenseEntry)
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
    
End Class
