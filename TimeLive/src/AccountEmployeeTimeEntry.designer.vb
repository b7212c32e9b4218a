'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountEmployeeTimeEntry"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Private tableAccountEmployeeTimeEntry As AccountEmployeeTimeEntryDataTable
    
    Private tablevueAccountEmployeeTimeEntryWithLastStatusGrouped As vueAccountEmployeeTimeEntryWithLastStatusGroupedDataTable
    
    Private tableAccountEmployeeTimeEntryApprovalProject As AccountEmployeeTimeEntryApprovalProjectDataTable
    
    Private tablevueAccountEmployeeTimeEntryPeriod As vueAccountEmployeeTimeEntryPeriodDataTable
    
    Private tablevueAccountEmployeeTimeEntryPeriodApprovalDetail As vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable
    
    Private tableAccountEmployeeTimeEntryPeriod As AccountEmployeeTimeEntryPeriodDataTable
    
    Private tablevueAccountEmployeeTimeEntryForApproval As vueAccountEmployeeTimeEntryForApprovalDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalWithProject As vueAccountEmployeeTimeEntryApprovalWithProjectDataTable
    
    Private tablevueAccountEmployeeTimeEntryWithApprovalStatus As vueAccountEmployeeTimeEntryWithApprovalStatusDataTable
    
    Private tablevueAccountEmployeeTimeEntryWithStatusGrouped As vueAccountEmployeeTimeEntryWithStatusGroupedDataTable
    
    Private tablevueAccountEmployeeTimeEntryWithStatus As vueAccountEmployeeTimeEntryWithStatusDataTable
    
    Private tableAccountEmployeeTimeEntryViewType As AccountEmployeeTimeEntryViewTypeDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingForEMail As vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
    
    Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministratorDataTable
    
    Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManagerDataTable
    
    Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManagerDataTable
    
    Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLeadDataTable
    
    Private tableAccountEmployeeTimeEntryPeriodList As AccountEmployeeTimeEntryPeriodListDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingForTimeOff As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable
    
    Private tableAccountEmployeeTimeEntryPeriodStartDate As AccountEmployeeTimeEntryPeriodStartDateDataTable
    
    Private tableAccountEmployeeTimeEntryPeriodEndDate As AccountEmployeeTimeEntryPeriodEndDateDataTable
    
    Private tablevueTimesheetPendingForApproval As vueTimesheetPendingForApprovalDataTable
    
    Private tablevueTimesheetEntriesForApproval As vueTimesheetEntriesForApprovalDataTable
    
    Private tablevueAccountEmployeeTimeEntryForQB As vueAccountEmployeeTimeEntryForQBDataTable
    
    Private tablevueAccountEmployeeTimeEntryForEmail As vueAccountEmployeeTimeEntryForEmailDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable
    
    Private tablevueTimesheetSummaryPendingApprovalForEmailWithPreference As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable
    
    Private tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable
    
    Private tablevueTimesheetOverdueNotificationWithPreference As vueTimesheetOverdueNotificationWithPreferenceDataTable
    
    Private tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator As vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable
    
    Private tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable
    
    Private tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable
    
    Private tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable
    
    Private tablevueTimesheetDueNotificationEmailWithPreference As vueTimesheetDueNotificationEmailWithPreferenceDataTable
    
    Private relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AccountEmployeeTimeEntry")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryDataTable(ds.Tables("AccountEmployeeTimeEntry")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithLastStatusGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithLastStatusGroupedDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithLastStatusGrouped")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryApprovalProject")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryApprovalProjectDataTable(ds.Tables("AccountEmployeeTimeEntryApprovalProject")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPeriodDataTable(ds.Tables("vueAccountEmployeeTimeEntryPeriod")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPeriodApprovalDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable(ds.Tables("vueAccountEmployeeTimeEntryPeriodApprovalDetail")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodDataTable(ds.Tables("AccountEmployeeTimeEntryPeriod")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForApprovalDataTable(ds.Tables("vueAccountEmployeeTimeEntryForApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalWithProject")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalWithProjectDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalWithProject")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithApprovalStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithApprovalStatusDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithApprovalStatus")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithStatusGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithStatusGroupedDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithStatusGrouped")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithStatusDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithStatus")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryViewType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryViewTypeDataTable(ds.Tables("AccountEmployeeTimeEntryViewType")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForEMail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForEMail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministratorDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManagerDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManagerDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLeadDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriodList")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodListDataTable(ds.Tables("AccountEmployeeTimeEntryPeriodList")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeOff")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeOff")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriodStartDate")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodStartDateDataTable(ds.Tables("AccountEmployeeTimeEntryPeriodStartDate")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriodEndDate")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodEndDateDataTable(ds.Tables("AccountEmployeeTimeEntryPeriodEndDate")))
            End If
            If (Not (ds.Tables("vueTimesheetPendingForApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetPendingForApprovalDataTable(ds.Tables("vueTimesheetPendingForApproval")))
            End If
            If (Not (ds.Tables("vueTimesheetEntriesForApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetEntriesForApprovalDataTable(ds.Tables("vueTimesheetEntriesForApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForQB")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForQBDataTable(ds.Tables("vueAccountEmployeeTimeEntryForQB")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForEmailDataTable(ds.Tables("vueAccountEmployeeTimeEntryForEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped")))
            End If
            If (Not (ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable(ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreference")))
            End If
            If (Not (ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable(ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreference")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForAdministrator")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForAdministrator")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForEmployeeManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForEmployeeManager")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForProjectManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForProjectManager")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForTeamLead")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForTeamLead")))
            End If
            If (Not (ds.Tables("vueTimesheetDueNotificationEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetDueNotificationEmailWithPreferenceDataTable(ds.Tables("vueTimesheetDueNotificationEmailWithPreference")))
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
    Public ReadOnly Property _AccountEmployeeTimeEntry() As AccountEmployeeTimeEntryDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryWithLastStatusGrouped() As vueAccountEmployeeTimeEntryWithLastStatusGroupedDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryWithLastStatusGrouped
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryApprovalProject() As AccountEmployeeTimeEntryApprovalProjectDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryApprovalProject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryPeriod() As vueAccountEmployeeTimeEntryPeriodDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryPeriod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryPeriodApprovalDetail() As vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryPeriod() As AccountEmployeeTimeEntryPeriodDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryPeriod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryForApproval() As vueAccountEmployeeTimeEntryForApprovalDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryForApproval
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryApprovalWithProject() As vueAccountEmployeeTimeEntryApprovalWithProjectDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryApprovalWithProject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryWithApprovalStatus() As vueAccountEmployeeTimeEntryWithApprovalStatusDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryWithApprovalStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryWithStatusGrouped() As vueAccountEmployeeTimeEntryWithStatusGroupedDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryWithStatusGrouped
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryWithStatus() As vueAccountEmployeeTimeEntryWithStatusDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryWithStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryViewType() As AccountEmployeeTimeEntryViewTypeDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryViewType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployeeTimeEntryApprovalPendingForEMail() As vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
        Get
            Return Me.tablevueAccountEmployeeTimeEntryApprovalPendingForEMail
        End Get
    End Property
    
End Class
