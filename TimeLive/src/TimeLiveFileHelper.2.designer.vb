Partial Public Class TimeLiveFileHelper
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
        Me.tableAccountPartyExport = CType(MyBase.Tables("AccountPartyExport"),AccountPartyExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPartyExport) Is Nothing) Then
                Me.tableAccountPartyExport.InitVars
            End If
        End If
        Me.tableAccountPartyImport = CType(MyBase.Tables("AccountPartyImport"),AccountPartyImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPartyImport) Is Nothing) Then
                Me.tableAccountPartyImport.InitVars
            End If
        End If
        Me.tableAccountEmployeeExport = CType(MyBase.Tables("AccountEmployeeExport"),AccountEmployeeExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeExport) Is Nothing) Then
                Me.tableAccountEmployeeExport.InitVars
            End If
        End If
        Me.tableAccountEmployeeImport = CType(MyBase.Tables("AccountEmployeeImport"),AccountEmployeeImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeImport) Is Nothing) Then
                Me.tableAccountEmployeeImport.InitVars
            End If
        End If
        Me.tableAccountDepartment = CType(MyBase.Tables("AccountDepartment"),AccountDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountDepartment) Is Nothing) Then
                Me.tableAccountDepartment.InitVars
            End If
        End If
        Me.tableAccountLocation = CType(MyBase.Tables("AccountLocation"),AccountLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountLocation) Is Nothing) Then
                Me.tableAccountLocation.InitVars
            End If
        End If
        Me.tableAccountRole = CType(MyBase.Tables("AccountRole"),AccountRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountRole) Is Nothing) Then
                Me.tableAccountRole.InitVars
            End If
        End If
        Me.tableAccountDepartmentExport = CType(MyBase.Tables("AccountDepartmentExport"),AccountDepartmentExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountDepartmentExport) Is Nothing) Then
                Me.tableAccountDepartmentExport.InitVars
            End If
        End If
        Me.tableAccountDepartmentImport = CType(MyBase.Tables("AccountDepartmentImport"),AccountDepartmentImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountDepartmentImport) Is Nothing) Then
                Me.tableAccountDepartmentImport.InitVars
            End If
        End If
        Me.tableAccountProjectExport = CType(MyBase.Tables("AccountProjectExport"),AccountProjectExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectExport) Is Nothing) Then
                Me.tableAccountProjectExport.InitVars
            End If
        End If
        Me.tableAccountProjectImport = CType(MyBase.Tables("AccountProjectImport"),AccountProjectImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectImport) Is Nothing) Then
                Me.tableAccountProjectImport.InitVars
            End If
        End If
        Me.tableAccountProjectType = CType(MyBase.Tables("AccountProjectType"),AccountProjectTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectType) Is Nothing) Then
                Me.tableAccountProjectType.InitVars
            End If
        End If
        Me.tableAccountBillingType = CType(MyBase.Tables("AccountBillingType"),AccountBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountBillingType) Is Nothing) Then
                Me.tableAccountBillingType.InitVars
            End If
        End If
        Me.tableAccountStatus = CType(MyBase.Tables("AccountStatus"),AccountStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountStatus) Is Nothing) Then
                Me.tableAccountStatus.InitVars
            End If
        End If
        Me.tableSystemCountry = CType(MyBase.Tables("SystemCountry"),SystemCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemCountry) Is Nothing) Then
                Me.tableSystemCountry.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryExport = CType(MyBase.Tables("AccountEmployeeTimeEntryExport"),AccountEmployeeTimeEntryExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryExport) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryExport.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryImport = CType(MyBase.Tables("AccountEmployeeTimeEntryImport"),AccountEmployeeTimeEntryImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryImport) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryImport.InitVars
            End If
        End If
        Me.tablevueAccountEmployee = CType(MyBase.Tables("vueAccountEmployee"),vueAccountEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployee) Is Nothing) Then
                Me.tablevueAccountEmployee.InitVars
            End If
        End If
        Me.tableAccountProject = CType(MyBase.Tables("AccountProject"),AccountProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProject) Is Nothing) Then
                Me.tableAccountProject.InitVars
            End If
        End If
        Me.tablevueAccountProjectTask = CType(MyBase.Tables("vueAccountProjectTask"),vueAccountProjectTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTask) Is Nothing) Then
                Me.tablevueAccountProjectTask.InitVars
            End If
        End If
        Me.tableAccountWorkType = CType(MyBase.Tables("AccountWorkType"),AccountWorkTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountWorkType) Is Nothing) Then
                Me.tableAccountWorkType.InitVars
            End If
        End If
        Me.tableAccountExpenseEntryExport = CType(MyBase.Tables("AccountExpenseEntryExport"),AccountExpenseEntryExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseEntryExport) Is Nothing) Then
                Me.tableAccountExpenseEntryExport.InitVars
            End If
        End If
        Me.tableAccountExpenseEntryImport = CType(MyBase.Tables("AccountExpenseEntryImport"),AccountExpenseEntryImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseEntryImport) Is Nothing) Then
                Me.tableAccountExpenseEntryImport.InitVars
            End If
        End If
        Me.tableAccountExpenseType = CType(MyBase.Tables("AccountExpenseType"),AccountExpenseTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseType) Is Nothing) Then
                Me.tableAccountExpenseType.InitVars
            End If
        End If
        Me.tableAccountExpense = CType(MyBase.Tables("AccountExpense"),AccountExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpense) Is Nothing) Then
                Me.tableAccountExpense.InitVars
            End If
        End If
        Me.tablevueAccountCurrency = CType(MyBase.Tables("vueAccountCurrency"),vueAccountCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountCurrency) Is Nothing) Then
                Me.tablevueAccountCurrency.InitVars
            End If
        End If
        Me.tableAccountPaymentMethod = CType(MyBase.Tables("AccountPaymentMethod"),AccountPaymentMethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPaymentMethod) Is Nothing) Then
                Me.tableAccountPaymentMethod.InitVars
            End If
        End If
        Me.tableAccountTaxZone = CType(MyBase.Tables("AccountTaxZone"),AccountTaxZoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTaxZone) Is Nothing) Then
                Me.tableAccountTaxZone.InitVars
            End If
        End If
        Me.tableAccountProjectTaskExport = CType(MyBase.Tables("AccountProjectTaskExport"),AccountProjectTaskExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskExport) Is Nothing) Then
                Me.tableAccountProjectTaskExport.InitVars
            End If
        End If
        Me.tableAccountProjectTaskImport = CType(MyBase.Tables("AccountProjectTaskImport"),AccountProjectTaskImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskImport) Is Nothing) Then
                Me.tableAccountProjectTaskImport.InitVars
            End If
        End If
        Me.tableAccountPriority = CType(MyBase.Tables("AccountPriority"),AccountPriorityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPriority) Is Nothing) Then
                Me.tableAccountPriority.InitVars
            End If
        End If
        Me.tableAccountTaskType = CType(MyBase.Tables("AccountTaskType"),AccountTaskTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTaskType) Is Nothing) Then
                Me.tableAccountTaskType.InitVars
            End If
        End If
        Me.tableAccountProjectMilestone = CType(MyBase.Tables("AccountProjectMilestone"),AccountProjectMilestoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectMilestone) Is Nothing) Then
                Me.tableAccountProjectMilestone.InitVars
            End If
        End If
        Me.tableSystemProjectBillingRateType = CType(MyBase.Tables("SystemProjectBillingRateType"),SystemProjectBillingRateTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemProjectBillingRateType) Is Nothing) Then
                Me.tableSystemProjectBillingRateType.InitVars
            End If
        End If
        Me.tableAccountProjectTaskEmployeeExport = CType(MyBase.Tables("AccountProjectTaskEmployeeExport"),AccountProjectTaskEmployeeExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskEmployeeExport) Is Nothing) Then
                Me.tableAccountProjectTaskEmployeeExport.InitVars
            End If
        End If
        Me.tableAccountProjectTaskEmployeeImport = CType(MyBase.Tables("AccountProjectTaskEmployeeImport"),AccountProjectTaskEmployeeImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskEmployeeImport) Is Nothing) Then
                Me.tableAccountProjectTaskEmployeeImport.InitVars
            End If
        End If
        Me.tableAccountProjectEmployeeExport = CType(MyBase.Tables("AccountProjectEmployeeExport"),AccountProjectEmployeeExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectEmployeeExport) Is Nothing) Then
                Me.tableAccountProjectEmployeeExport.InitVars
            End If
        End If
        Me.tableAccountProjectEmployeeImport = CType(MyBase.Tables("AccountProjectEmployeeImport"),AccountProjectEmployeeImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectEmployeeImport) Is Nothing) Then
                Me.tableAccountProjectEmployeeImport.InitVars
            End If
        End If
        Me.tableAccountProjectRoleExport = CType(MyBase.Tables("AccountProjectRoleExport"),AccountProjectRoleExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectRoleExport) Is Nothing) Then
                Me.tableAccountProjectRoleExport.InitVars
            End If
        End If
        Me.tableAccountProjectRoleImport = CType(MyBase.Tables("AccountProjectRoleImport"),AccountProjectRoleImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectRoleImport) Is Nothing) Then
                Me.tableAccountProjectRoleImport.InitVars
            End If
        End If
        Me.tableAccountPartyExportQB = CType(MyBase.Tables("AccountPartyExportQB"),AccountPartyExportQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPartyExportQB) Is Nothing) Then
                Me.tableAccountPartyExportQB.InitVars
            End If
        End If
        Me.tableAccountEmployeeExportQB = CType(MyBase.Tables("AccountEmployeeExportQB"),AccountEmployeeExportQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeExportQB) Is Nothing) Then
                Me.tableAccountEmployeeExportQB.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryExportQB = CType(MyBase.Tables("AccountEmployeeTimeEntryExportQB"),AccountEmployeeTimeEntryExportQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryExportQB) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryExportQB.InitVars
            End If
        End If
        Me.tableAccountExpenseEntryExportQB = CType(MyBase.Tables("AccountExpenseEntryExportQB"),AccountExpenseEntryExportQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseEntryExportQB) Is Nothing) Then
                Me.tableAccountExpenseEntryExportQB.InitVars
            End If
        End If
        Me.tableAccountWorkingDayType = CType(MyBase.Tables("AccountWorkingDayType"),AccountWorkingDayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountWorkingDayType) Is Nothing) Then
                Me.tableAccountWorkingDayType.InitVars
            End If
        End If
        Me.tableAccountCostCenter = CType(MyBase.Tables("AccountCostCenter"),AccountCostCenterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountCostCenter) Is Nothing) Then
                Me.tableAccountCostCenter.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffRequestImport = CType(MyBase.Tables("AccountEmployeeTimeOffRequestImport"),AccountEmployeeTimeOffRequestImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffRequestImport) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffRequestImport.InitVars
            End If
        End If
        Me.tableAccountTimeOffType = CType(MyBase.Tables("AccountTimeOffType"),AccountTimeOffTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeOffType) Is Nothing) Then
                Me.tableAccountTimeOffType.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffRequestExport = CType(MyBase.Tables("AccountEmployeeTimeOffRequestExport"),AccountEmployeeTimeOffRequestExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffRequestExport) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffRequestExport.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryExportForOfflineTimesheet = CType(MyBase.Tables("AccountEmployeeTimeEntryExportForOfflineTimesheet"),AccountEmployeeTimeEntryExportForOfflineTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryExportForOfflineTimesheet) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryExportForOfflineTimesheet.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffImport = CType(MyBase.Tables("AccountEmployeeTimeOffImport"),AccountEmployeeTimeOffImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffImport) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffImport.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffExport = CType(MyBase.Tables("AccountEmployeeTimeOffExport"),AccountEmployeeTimeOffExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffExport) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffExport.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffRequestWithoutProjectImport = CType(MyBase.Tables("AccountEmployeeTimeOffRequestWithoutProjectImport"),AccountEmployeeTimeOffRequestWithoutProjectImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffRequestWithoutProjectImport) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffRequestWithoutProjectImport.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeOffRequestWithoutProjectExport = CType(MyBase.Tables("AccountEmployeeTimeOffRequestWithoutProjectExport"),AccountEmployeeTimeOffRequestWithoutProjectExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeOffRequestWithoutProjectExport) Is Nothing) Then
                Me.tableAccountEmployeeTimeOffRequestWithoutProjectExport.InitVars
            End If
        End If
        Me.tableAccountApprovalType = CType(MyBase.Tables("AccountApprovalType"),AccountApprovalTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountApprovalType) Is Nothing) Then
                Me.tableAccountApprovalType.InitVars
            End If
        End If
        Me.relationFK_AccountProjectMilestone_AccountProject1 = Me.Relations("FK_AccountProjectMilestone_AccountProject1")
    End Sub
    
End Class
