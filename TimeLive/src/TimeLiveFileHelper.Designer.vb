'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TimeLiveFileHelper"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TimeLiveFileHelper
    Inherits Global.System.Data.DataSet
    
    Private tableAccountPartyExport As AccountPartyExportDataTable
    
    Private tableAccountPartyImport As AccountPartyImportDataTable
    
    Private tableAccountEmployeeExport As AccountEmployeeExportDataTable
    
    Private tableAccountEmployeeImport As AccountEmployeeImportDataTable
    
    Private tableAccountDepartment As AccountDepartmentDataTable
    
    Private tableAccountLocation As AccountLocationDataTable
    
    Private tableAccountRole As AccountRoleDataTable
    
    Private tableAccountDepartmentExport As AccountDepartmentExportDataTable
    
    Private tableAccountDepartmentImport As AccountDepartmentImportDataTable
    
    Private tableAccountProjectExport As AccountProjectExportDataTable
    
    Private tableAccountProjectImport As AccountProjectImportDataTable
    
    Private tableAccountProjectType As AccountProjectTypeDataTable
    
    Private tableAccountBillingType As AccountBillingTypeDataTable
    
    Private tableAccountStatus As AccountStatusDataTable
    
    Private tableSystemCountry As SystemCountryDataTable
    
    Private tableAccountEmployeeTimeEntryExport As AccountEmployeeTimeEntryExportDataTable
    
    Private tableAccountEmployeeTimeEntryImport As AccountEmployeeTimeEntryImportDataTable
    
    Private tablevueAccountEmployee As vueAccountEmployeeDataTable
    
    Private tableAccountProject As AccountProjectDataTable
    
    Private tablevueAccountProjectTask As vueAccountProjectTaskDataTable
    
    Private tableAccountWorkType As AccountWorkTypeDataTable
    
    Private tableAccountExpenseEntryExport As AccountExpenseEntryExportDataTable
    
    Private tableAccountExpenseEntryImport As AccountExpenseEntryImportDataTable
    
    Private tableAccountExpenseType As AccountExpenseTypeDataTable
    
    Private tableAccountExpense As AccountExpenseDataTable
    
    Private tablevueAccountCurrency As vueAccountCurrencyDataTable
    
    Private tableAccountPaymentMethod As AccountPaymentMethodDataTable
    
    Private tableAccountTaxZone As AccountTaxZoneDataTable
    
    Private tableAccountProjectTaskExport As AccountProjectTaskExportDataTable
    
    Private tableAccountProjectTaskImport As AccountProjectTaskImportDataTable
    
    Private tableAccountPriority As AccountPriorityDataTable
    
    Private tableAccountTaskType As AccountTaskTypeDataTable
    
    Private tableAccountProjectMilestone As AccountProjectMilestoneDataTable
    
    Private tableSystemProjectBillingRateType As SystemProjectBillingRateTypeDataTable
    
    Private tableAccountProjectTaskEmployeeExport As AccountProjectTaskEmployeeExportDataTable
    
    Private tableAccountProjectTaskEmployeeImport As AccountProjectTaskEmployeeImportDataTable
    
    Private tableAccountProjectEmployeeExport As AccountProjectEmployeeExportDataTable
    
    Private tableAccountProjectEmployeeImport As AccountProjectEmployeeImportDataTable
    
    Private tableAccountProjectRoleExport As AccountProjectRoleExportDataTable
    
    Private tableAccountProjectRoleImport As AccountProjectRoleImportDataTable
    
    Private tableAccountPartyExportQB As AccountPartyExportQBDataTable
    
    Private tableAccountEmployeeExportQB As AccountEmployeeExportQBDataTable
    
    Private tableAccountEmployeeTimeEntryExportQB As AccountEmployeeTimeEntryExportQBDataTable
    
    Private tableAccountExpenseEntryExportQB As AccountExpenseEntryExportQBDataTable
    
    Private tableAccountWorkingDayType As AccountWorkingDayTypeDataTable
    
    Private tableAccountCostCenter As AccountCostCenterDataTable
    
    Private tableAccountEmployeeTimeOffRequestImport As AccountEmployeeTimeOffRequestImportDataTable
    
    Private tableAccountTimeOffType As AccountTimeOffTypeDataTable
    
    Private tableAccountEmployeeTimeOffRequestExport As AccountEmployeeTimeOffRequestExportDataTable
    
    Private tableAccountEmployeeTimeEntryExportForOfflineTimesheet As AccountEmployeeTimeEntryExportForOfflineTimesheetDataTable
    
    Private tableAccountEmployeeTimeOffImport As AccountEmployeeTimeOffImportDataTable
    
    Private tableAccountEmployeeTimeOffExport As AccountEmployeeTimeOffExportDataTable
    
    Private tableAccountEmployeeTimeOffRequestWithoutProjectImport As AccountEmployeeTimeOffRequestWithoutProjectImportDataTable
    
    Private tableAccountEmployeeTimeOffRequestWithoutProjectExport As AccountEmployeeTimeOffRequestWithoutProjectExportDataTable
    
    Private tableAccountApprovalType As AccountApprovalTypeDataTable
    
    Private relationFK_AccountProjectMilestone_AccountProject1 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AccountPartyExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPartyExportDataTable(ds.Tables("AccountPartyExport")))
            End If
            If (Not (ds.Tables("AccountPartyImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPartyImportDataTable(ds.Tables("AccountPartyImport")))
            End If
            If (Not (ds.Tables("AccountEmployeeExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeExportDataTable(ds.Tables("AccountEmployeeExport")))
            End If
            If (Not (ds.Tables("AccountEmployeeImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeImportDataTable(ds.Tables("AccountEmployeeImport")))
            End If
            If (Not (ds.Tables("AccountDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDepartmentDataTable(ds.Tables("AccountDepartment")))
            End If
            If (Not (ds.Tables("AccountLocation")) Is Nothing) Then
                MyBase.Tables.Add(New AccountLocationDataTable(ds.Tables("AccountLocation")))
            End If
            If (Not (ds.Tables("AccountRole")) Is Nothing) Then
                MyBase.Tables.Add(New AccountRoleDataTable(ds.Tables("AccountRole")))
            End If
            If (Not (ds.Tables("AccountDepartmentExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDepartmentExportDataTable(ds.Tables("AccountDepartmentExport")))
            End If
            If (Not (ds.Tables("AccountDepartmentImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDepartmentImportDataTable(ds.Tables("AccountDepartmentImport")))
            End If
            If (Not (ds.Tables("AccountProjectExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectExportDataTable(ds.Tables("AccountProjectExport")))
            End If
            If (Not (ds.Tables("AccountProjectImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectImportDataTable(ds.Tables("AccountProjectImport")))
            End If
            If (Not (ds.Tables("AccountProjectType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTypeDataTable(ds.Tables("AccountProjectType")))
            End If
            If (Not (ds.Tables("AccountBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountBillingTypeDataTable(ds.Tables("AccountBillingType")))
            End If
            If (Not (ds.Tables("AccountStatus")) Is Nothing) Then
                MyBase.Tables.Add(New AccountStatusDataTable(ds.Tables("AccountStatus")))
            End If
            If (Not (ds.Tables("SystemCountry")) Is Nothing) Then
                MyBase.Tables.Add(New SystemCountryDataTable(ds.Tables("SystemCountry")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryExportDataTable(ds.Tables("AccountEmployeeTimeEntryExport")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryImportDataTable(ds.Tables("AccountEmployeeTimeEntryImport")))
            End If
            If (Not (ds.Tables("vueAccountEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeDataTable(ds.Tables("vueAccountEmployee")))
            End If
            If (Not (ds.Tables("AccountProject")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectDataTable(ds.Tables("AccountProject")))
            End If
            If (Not (ds.Tables("vueAccountProjectTask")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskDataTable(ds.Tables("vueAccountProjectTask")))
            End If
            If (Not (ds.Tables("AccountWorkType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountWorkTypeDataTable(ds.Tables("AccountWorkType")))
            End If
            If (Not (ds.Tables("AccountExpenseEntryExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseEntryExportDataTable(ds.Tables("AccountExpenseEntryExport")))
            End If
            If (Not (ds.Tables("AccountExpenseEntryImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseEntryImportDataTable(ds.Tables("AccountExpenseEntryImport")))
            End If
            If (Not (ds.Tables("AccountExpenseType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseTypeDataTable(ds.Tables("AccountExpenseType")))
            End If
            If (Not (ds.Tables("AccountExpense")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseDataTable(ds.Tables("AccountExpense")))
            End If
            If (Not (ds.Tables("vueAccountCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountCurrencyDataTable(ds.Tables("vueAccountCurrency")))
            End If
            If (Not (ds.Tables("AccountPaymentMethod")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPaymentMethodDataTable(ds.Tables("AccountPaymentMethod")))
            End If
            If (Not (ds.Tables("AccountTaxZone")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaxZoneDataTable(ds.Tables("AccountTaxZone")))
            End If
            If (Not (ds.Tables("AccountProjectTaskExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskExportDataTable(ds.Tables("AccountProjectTaskExport")))
            End If
            If (Not (ds.Tables("AccountProjectTaskImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskImportDataTable(ds.Tables("AccountProjectTaskImport")))
            End If
            If (Not (ds.Tables("AccountPriority")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPriorityDataTable(ds.Tables("AccountPriority")))
            End If
            If (Not (ds.Tables("AccountTaskType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaskTypeDataTable(ds.Tables("AccountTaskType")))
            End If
            If (Not (ds.Tables("AccountProjectMilestone")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectMilestoneDataTable(ds.Tables("AccountProjectMilestone")))
            End If
            If (Not (ds.Tables("SystemProjectBillingRateType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemProjectBillingRateTypeDataTable(ds.Tables("SystemProjectBillingRateType")))
            End If
            If (Not (ds.Tables("AccountProjectTaskEmployeeExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskEmployeeExportDataTable(ds.Tables("AccountProjectTaskEmployeeExport")))
            End If
            If (Not (ds.Tables("AccountProjectTaskEmployeeImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskEmployeeImportDataTable(ds.Tables("AccountProjectTaskEmployeeImport")))
            End If
            If (Not (ds.Tables("AccountProjectEmployeeExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectEmployeeExportDataTable(ds.Tables("AccountProjectEmployeeExport")))
            End If
            If (Not (ds.Tables("AccountProjectEmployeeImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectEmployeeImportDataTable(ds.Tables("AccountProjectEmployeeImport")))
            End If
            If (Not (ds.Tables("AccountProjectRoleExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectRoleExportDataTable(ds.Tables("AccountProjectRoleExport")))
            End If
            If (Not (ds.Tables("AccountProjectRoleImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectRoleImportDataTable(ds.Tables("AccountProjectRoleImport")))
            End If
            If (Not (ds.Tables("AccountPartyExportQB")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPartyExportQBDataTable(ds.Tables("AccountPartyExportQB")))
            End If
            If (Not (ds.Tables("AccountEmployeeExportQB")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeExportQBDataTable(ds.Tables("AccountEmployeeExportQB")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryExportQB")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryExportQBDataTable(ds.Tables("AccountEmployeeTimeEntryExportQB")))
            End If
            If (Not (ds.Tables("AccountExpenseEntryExportQB")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseEntryExportQBDataTable(ds.Tables("AccountExpenseEntryExportQB")))
            End If
            If (Not (ds.Tables("AccountWorkingDayType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountWorkingDayTypeDataTable(ds.Tables("AccountWorkingDayType")))
            End If
            If (Not (ds.Tables("AccountCostCenter")) Is Nothing) Then
                MyBase.Tables.Add(New AccountCostCenterDataTable(ds.Tables("AccountCostCenter")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffRequestImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestImportDataTable(ds.Tables("AccountEmployeeTimeOffRequestImport")))
            End If
            If (Not (ds.Tables("AccountTimeOffType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeOffTypeDataTable(ds.Tables("AccountTimeOffType")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffRequestExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestExportDataTable(ds.Tables("AccountEmployeeTimeOffRequestExport")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryExportForOfflineTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryExportForOfflineTimesheetDataTable(ds.Tables("AccountEmployeeTimeEntryExportForOfflineTimesheet")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffImportDataTable(ds.Tables("AccountEmployeeTimeOffImport")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffExportDataTable(ds.Tables("AccountEmployeeTimeOffExport")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffRequestWithoutProjectImport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestWithoutProjectImportDataTable(ds.Tables("AccountEmployeeTimeOffRequestWithoutProjectImport")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeOffRequestWithoutProjectExport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeOffRequestWithoutProjectExportDataTable(ds.Tables("AccountEmployeeTimeOffRequestWithoutProjectExport")))
            End If
            If (Not (ds.Tables("AccountApprovalType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountApprovalTypeDataTable(ds.Tables("AccountApprovalType")))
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
    Public ReadOnly Property AccountPartyExport() As AccountPartyExportDataTable
        Get
            Return Me.tableAccountPartyExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountPartyImport() As AccountPartyImportDataTable
        Get
            Return Me.tableAccountPartyImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeExport() As AccountEmployeeExportDataTable
        Get
            Return Me.tableAccountEmployeeExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeImport() As AccountEmployeeImportDataTable
        Get
            Return Me.tableAccountEmployeeImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountDepartment() As AccountDepartmentDataTable
        Get
            Return Me.tableAccountDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountLocation() As AccountLocationDataTable
        Get
            Return Me.tableAccountLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountRole() As AccountRoleDataTable
        Get
            Return Me.tableAccountRole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountDepartmentExport() As AccountDepartmentExportDataTable
        Get
            Return Me.tableAccountDepartmentExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountDepartmentImport() As AccountDepartmentImportDataTable
        Get
            Return Me.tableAccountDepartmentImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectExport() As AccountProjectExportDataTable
        Get
            Return Me.tableAccountProjectExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectImport() As AccountProjectImportDataTable
        Get
            Return Me.tableAccountProjectImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectType() As AccountProjectTypeDataTable
        Get
            Return Me.tableAccountProjectType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountBillingType() As AccountBillingTypeDataTable
        Get
            Return Me.tableAccountBillingType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountStatus() As AccountStatusDataTable
        Get
            Return Me.tableAccountStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemCountry() As SystemCountryDataTable
        Get
            Return Me.tableSystemCountry
        End Get
    End Property
    
End Class
