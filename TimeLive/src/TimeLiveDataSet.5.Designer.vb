Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccount = CType(MyBase.Tables("Account"),AccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccount) Is Nothing) Then
                Me.tableAccount.InitVars
            End If
        End If
        Me.tableAccountType = CType(MyBase.Tables("AccountType"),AccountTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountType) Is Nothing) Then
                Me.tableAccountType.InitVars
            End If
        End If
        Me.tableSystemNamePrefix = CType(MyBase.Tables("SystemNamePrefix"),SystemNamePrefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemNamePrefix) Is Nothing) Then
                Me.tableSystemNamePrefix.InitVars
            End If
        End If
        Me.tableAccountDepartment = CType(MyBase.Tables("AccountDepartment"),AccountDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountDepartment) Is Nothing) Then
                Me.tableAccountDepartment.InitVars
            End If
        End If
        Me.tableSystemCountry = CType(MyBase.Tables("SystemCountry"),SystemCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemCountry) Is Nothing) Then
                Me.tableSystemCountry.InitVars
            End If
        End If
        Me.tableSystemCurrency = CType(MyBase.Tables("SystemCurrency"),SystemCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemCurrency) Is Nothing) Then
                Me.tableSystemCurrency.InitVars
            End If
        End If
        Me.tableAccountProjectType = CType(MyBase.Tables("AccountProjectType"),AccountProjectTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectType) Is Nothing) Then
                Me.tableAccountProjectType.InitVars
            End If
        End If
        Me.tableAccountRole = CType(MyBase.Tables("AccountRole"),AccountRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountRole) Is Nothing) Then
                Me.tableAccountRole.InitVars
            End If
        End If
        Me.tableAccountParty = CType(MyBase.Tables("AccountParty"),AccountPartyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountParty) Is Nothing) Then
                Me.tableAccountParty.InitVars
            End If
        End If
        Me.tableAccountAbsenceType = CType(MyBase.Tables("AccountAbsenceType"),AccountAbsenceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountAbsenceType) Is Nothing) Then
                Me.tableAccountAbsenceType.InitVars
            End If
        End If
        Me.tableAccountProject = CType(MyBase.Tables("AccountProject"),AccountProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProject) Is Nothing) Then
                Me.tableAccountProject.InitVars
            End If
        End If
        Me.tableAccountBillingType = CType(MyBase.Tables("AccountBillingType"),AccountBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountBillingType) Is Nothing) Then
                Me.tableAccountBillingType.InitVars
            End If
        End If
        Me.tableAccountProjectMilestone = CType(MyBase.Tables("AccountProjectMilestone"),AccountProjectMilestoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectMilestone) Is Nothing) Then
                Me.tableAccountProjectMilestone.InitVars
            End If
        End If
        Me.tableAccountTaskType = CType(MyBase.Tables("AccountTaskType"),AccountTaskTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTaskType) Is Nothing) Then
                Me.tableAccountTaskType.InitVars
            End If
        End If
        Me.tableAccountProjectTask = CType(MyBase.Tables("AccountProjectTask"),AccountProjectTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTask) Is Nothing) Then
                Me.tableAccountProjectTask.InitVars
            End If
        End If
        Me.tablevueAccountProjectEmployee = CType(MyBase.Tables("vueAccountProjectEmployee"),vueAccountProjectEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectEmployee) Is Nothing) Then
                Me.tablevueAccountProjectEmployee.InitVars
            End If
        End If
        Me.tableAccountProjectEmployee = CType(MyBase.Tables("AccountProjectEmployee"),AccountProjectEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectEmployee) Is Nothing) Then
                Me.tableAccountProjectEmployee.InitVars
            End If
        End If
        Me.tablevueAccountProjects = CType(MyBase.Tables("vueAccountProjects"),vueAccountProjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjects) Is Nothing) Then
                Me.tablevueAccountProjects.InitVars
            End If
        End If
        Me.tableSystemDurationUnit = CType(MyBase.Tables("SystemDurationUnit"),SystemDurationUnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemDurationUnit) Is Nothing) Then
                Me.tableSystemDurationUnit.InitVars
            End If
        End If
        Me.tableAccountLocation = CType(MyBase.Tables("AccountLocation"),AccountLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountLocation) Is Nothing) Then
                Me.tableAccountLocation.InitVars
            End If
        End If
        Me.tableAccountEmployeeAttendance = CType(MyBase.Tables("AccountEmployeeAttendance"),AccountEmployeeAttendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeAttendance) Is Nothing) Then
                Me.tableAccountEmployeeAttendance.InitVars
            End If
        End If
        Me.tableSystemBillingCategory = CType(MyBase.Tables("SystemBillingCategory"),SystemBillingCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemBillingCategory) Is Nothing) Then
                Me.tableSystemBillingCategory.InitVars
            End If
        End If
        Me.tableAccountPriority = CType(MyBase.Tables("AccountPriority"),AccountPriorityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPriority) Is Nothing) Then
                Me.tableAccountPriority.InitVars
            End If
        End If
        Me.tableAccountStatus = CType(MyBase.Tables("AccountStatus"),AccountStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountStatus) Is Nothing) Then
                Me.tableAccountStatus.InitVars
            End If
        End If
        Me.tablevueAccountBillingType = CType(MyBase.Tables("vueAccountBillingType"),vueAccountBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountBillingType) Is Nothing) Then
                Me.tablevueAccountBillingType.InitVars
            End If
        End If
        Me.tablevueAccountProjectTask = CType(MyBase.Tables("vueAccountProjectTask"),vueAccountProjectTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTask) Is Nothing) Then
                Me.tablevueAccountProjectTask.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeAttendance = CType(MyBase.Tables("vueAccountEmployeeAttendance"),vueAccountEmployeeAttendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeAttendance) Is Nothing) Then
                Me.tablevueAccountEmployeeAttendance.InitVars
            End If
        End If
        Me.tableSystemWorkingDay = CType(MyBase.Tables("SystemWorkingDay"),SystemWorkingDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemWorkingDay) Is Nothing) Then
                Me.tableSystemWorkingDay.InitVars
            End If
        End If
        Me.tableAccountWorkingDay = CType(MyBase.Tables("AccountWorkingDay"),AccountWorkingDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountWorkingDay) Is Nothing) Then
                Me.tableAccountWorkingDay.InitVars
            End If
        End If
        Me.tableAccountProjectTaskComments = CType(MyBase.Tables("AccountProjectTaskComments"),AccountProjectTaskCommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskComments) Is Nothing) Then
                Me.tableAccountProjectTaskComments.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskComments = CType(MyBase.Tables("vueAccountProjectTaskComments"),vueAccountProjectTaskCommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskComments) Is Nothing) Then
                Me.tablevueAccountProjectTaskComments.InitVars
            End If
        End If
        Me.tablevueAccountWorkingDay = CType(MyBase.Tables("vueAccountWorkingDay"),vueAccountWorkingDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountWorkingDay) Is Nothing) Then
                Me.tablevueAccountWorkingDay.InitVars
            End If
        End If
        Me.tableAccountProjectTaskEmployee = CType(MyBase.Tables("AccountProjectTaskEmployee"),AccountProjectTaskEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskEmployee) Is Nothing) Then
                Me.tableAccountProjectTaskEmployee.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmployee = CType(MyBase.Tables("vueAccountProjectTaskEmployee"),vueAccountProjectTaskEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmployee) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmployee.InitVars
            End If
        End If
        Me.tableAccountProjectTaskAttachment = CType(MyBase.Tables("AccountProjectTaskAttachment"),AccountProjectTaskAttachmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskAttachment) Is Nothing) Then
                Me.tableAccountProjectTaskAttachment.InitVars
            End If
        End If
        Me.tableIdentityQuery = CType(MyBase.Tables("IdentityQuery"),IdentityQueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdentityQuery) Is Nothing) Then
                Me.tableIdentityQuery.InitVars
            End If
        End If
        Me.tablevueAccountStatus = CType(MyBase.Tables("vueAccountStatus"),vueAccountStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountStatus) Is Nothing) Then
                Me.tablevueAccountStatus.InitVars
            End If
        End If
        Me.tableSystemStatusType = CType(MyBase.Tables("SystemStatusType"),SystemStatusTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemStatusType) Is Nothing) Then
                Me.tableSystemStatusType.InitVars
            End If
        End If
        Me.tableSystemTimeSheetApprovalPath = CType(MyBase.Tables("SystemTimeSheetApprovalPath"),SystemTimeSheetApprovalPathDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemTimeSheetApprovalPath) Is Nothing) Then
                Me.tableSystemTimeSheetApprovalPath.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntry = CType(MyBase.Tables("vueAccountEmployeeTimeEntry"),vueAccountEmployeeTimeEntryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntry) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntry.InitVars
            End If
        End If
        Me.tableSystemMasterEMailTemplate = CType(MyBase.Tables("SystemMasterEMailTemplate"),SystemMasterEMailTemplateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemMasterEMailTemplate) Is Nothing) Then
                Me.tableSystemMasterEMailTemplate.InitVars
            End If
        End If
        Me.tablevueAccountParty = CType(MyBase.Tables("vueAccountParty"),vueAccountPartyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountParty) Is Nothing) Then
                Me.tablevueAccountParty.InitVars
            End If
        End If
        Me.tablesumAccountEmployeeTimeEntryWeekSummary = CType(MyBase.Tables("sumAccountEmployeeTimeEntryWeekSummary"),sumAccountEmployeeTimeEntryWeekSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesumAccountEmployeeTimeEntryWeekSummary) Is Nothing) Then
                Me.tablesumAccountEmployeeTimeEntryWeekSummary.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntry1 = CType(MyBase.Tables("vueAccountEmployeeTimeEntry1"),vueAccountEmployeeTimeEntry1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntry1) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntry1.InitVars
            End If
        End If
        Me.tablevueAccountProjectEmployeFullJoin = CType(MyBase.Tables("vueAccountProjectEmployeFullJoin"),vueAccountProjectEmployeFullJoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectEmployeFullJoin) Is Nothing) Then
                Me.tablevueAccountProjectEmployeFullJoin.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmployeeForFullJoin = CType(MyBase.Tables("vueAccountProjectTaskEmployeeForFullJoin"),vueAccountProjectTaskEmployeeForFullJoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmployeeForFullJoin) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmployeeForFullJoin.InitVars
            End If
        End If
        Me.tablevueEmployeeProjectUtilizationReport = CType(MyBase.Tables("vueEmployeeProjectUtilizationReport"),vueEmployeeProjectUtilizationReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueEmployeeProjectUtilizationReport) Is Nothing) Then
                Me.tablevueEmployeeProjectUtilizationReport.InitVars
            End If
        End If
        Me.tablevueAccount = CType(MyBase.Tables("vueAccount"),vueAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccount) Is Nothing) Then
                Me.tablevueAccount.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmployeeForFullJoin1 = CType(MyBase.Tables("vueAccountProjectTaskEmployeeForFullJoin1"),vueAccountProjectTaskEmployeeForFullJoin1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmployeeForFullJoin1) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmployeeForFullJoin1.InitVars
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
        Me.tablevueAccountExpense = CType(MyBase.Tables("vueAccountExpense"),vueAccountExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpense) Is Nothing) Then
                Me.tablevueAccountExpense.InitVars
            End If
        End If
        Me.tableSystemTimeZone = CType(MyBase.Tables("SystemTimeZone"),SystemTimeZoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemTimeZone) Is Nothing) Then
                Me.tableSystemTimeZone.InitVars
            End If
        End If
        Me.tableAccountEmployeeProjectPreferences = CType(MyBase.Tables("AccountEmployeeProjectPreferences"),AccountEmployeeProjectPreferencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeProjectPreferences) Is Nothing) Then
                Me.tableAccountEmployeeProjectPreferences.InitVars
            End If
        End If
        Me.tableAccountExpenseEntry = CType(MyBase.Tables("AccountExpenseEntry"),AccountExpenseEntryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseEntry) Is Nothing) Then
                Me.tableAccountExpenseEntry.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntry = CType(MyBase.Tables("vueAccountExpenseEntry"),vueAccountExpenseEntryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntry) Is Nothing) Then
                Me.tablevueAccountExpenseEntry.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskWithPreferences = CType(MyBase.Tables("vueAccountProjectTaskWithPreferences"),vueAccountProjectTaskWithPreferencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskWithPreferences) Is Nothing) Then
                Me.tablevueAccountProjectTaskWithPreferences.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryForReport = CType(MyBase.Tables("vueAccountExpenseEntryForReport"),vueAccountExpenseEntryForReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryForReport) Is Nothing) Then
                Me.tablevueAccountExpenseEntryForReport.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskForReport = CType(MyBase.Tables("vueAccountProjectTaskForReport"),vueAccountProjectTaskForReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskForReport) Is Nothing) Then
                Me.tablevueAccountProjectTaskForReport.InitVars
            End If
        End If
        Me.tablevueAccountAttendanceForLeaveSummary = CType(MyBase.Tables("vueAccountAttendanceForLeaveSummary"),vueAccountAttendanceForLeaveSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountAttendanceForLeaveSummary) Is Nothing) Then
                Me.tablevueAccountAttendanceForLeaveSummary.InitVars
            End If
        End If
        Me.tablevueAccountAttendanceForEmployeeAbsenceDetail = CType(MyBase.Tables("vueAccountAttendanceForEmployeeAbsenceDetail"),vueAccountAttendanceForEmployeeAbsenceDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountAttendanceForEmployeeAbsenceDetail) Is Nothing) Then
                Me.tablevueAccountAttendanceForEmployeeAbsenceDetail.InitVars
            End If
        End If
        Me.tableAudit = CType(MyBase.Tables("Audit"),AuditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAudit) Is Nothing) Then
                Me.tableAudit.InitVars
            End If
        End If
        Me.tablevueAudit = CType(MyBase.Tables("vueAudit"),vueAuditDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAudit) Is Nothing) Then
                Me.tablevueAudit.InitVars
            End If
        End If
        Me.tablevueAccountAttendanceForAttendanceDetail = CType(MyBase.Tables("vueAccountAttendanceForAttendanceDetail"),vueAccountAttendanceForAttendanceDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountAttendanceForAttendanceDetail) Is Nothing) Then
                Me.tablevueAccountAttendanceForAttendanceDetail.InitVars
            End If
        End If
        Me.tableLTCustomer = CType(MyBase.Tables("LTCustomer"),LTCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLTCustomer) Is Nothing) Then
                Me.tableLTCustomer.InitVars
            End If
        End If
        Me.tableSystemPackageType = CType(MyBase.Tables("SystemPackageType"),SystemPackageTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemPackageType) Is Nothing) Then
                Me.tableSystemPackageType.InitVars
            End If
        End If
        Me.tableLTCustomerPayment = CType(MyBase.Tables("LTCustomerPayment"),LTCustomerPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLTCustomerPayment) Is Nothing) Then
                Me.tableLTCustomerPayment.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskAttachment = CType(MyBase.Tables("vueAccountProjectTaskAttachment"),vueAccountProjectTaskAttachmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskAttachment) Is Nothing) Then
                Me.tablevueAccountProjectTaskAttachment.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport = CType(MyBase.Tables("vueAccountEmployeeTimeEntryForTaskBillingReport"),vueAccountEmployeeTimeEntryForTaskBillingReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryForDetailExpenseReport = CType(MyBase.Tables("vueAccountExpenseEntryForDetailExpenseReport"),vueAccountExpenseEntryForDetailExpenseReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryForDetailExpenseReport) Is Nothing) Then
                Me.tablevueAccountExpenseEntryForDetailExpenseReport.InitVars
            End If
        End If
        Me.tableSystemCustomerRequestType = CType(MyBase.Tables("SystemCustomerRequestType"),SystemCustomerRequestTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemCustomerRequestType) Is Nothing) Then
                Me.tableSystemCustomerRequestType.InitVars
            End If
        End If
        Me.tableMyProjectTasksCount = CType(MyBase.Tables("MyProjectTasksCount"),MyProjectTasksCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMyProjectTasksCount) Is Nothing) Then
                Me.tableMyProjectTasksCount.InitVars
            End If
        End If
        Me.tablevueAccountPagePermission = CType(MyBase.Tables("vueAccountPagePermission"),vueAccountPagePermissionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountPagePermission) Is Nothing) Then
                Me.tablevueAccountPagePermission.InitVars
            End If
        End If
        Me.tableSystemProjectBillingRateType = CType(MyBase.Tables("SystemProjectBillingRateType"),SystemProjectBillingRateTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemProjectBillingRateType) Is Nothing) Then
                Me.tableSystemProjectBillingRateType.InitVars
            End If
        End If
        Me.tablevueAccountProjectRole = CType(MyBase.Tables("vueAccountProjectRole"),vueAccountProjectRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectRole) Is Nothing) Then
                Me.tablevueAccountProjectRole.InitVars
            End If
        End If
        Me.tablevueAccountProjectRoleFullJoin = CType(MyBase.Tables("vueAccountProjectRoleFullJoin"),vueAccountProjectRoleFullJoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectRoleFullJoin) Is Nothing) Then
                Me.tablevueAccountProjectRoleFullJoin.InitVars
            End If
        End If
        Me.tableAccountProjectRole = CType(MyBase.Tables("AccountProjectRole"),AccountProjectRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectRole) Is Nothing) Then
                Me.tableAccountProjectRole.InitVars
            End If
        End If
        Me.tableAccountPagePermission = CType(MyBase.Tables("AccountPagePermission"),AccountPagePermissionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPagePermission) Is Nothing) Then
                Me.tableAccountPagePermission.InitVars
            End If
        End If
        Me.tableSystemSecurityCategoryPage = CType(MyBase.Tables("SystemSecurityCategoryPage"),SystemSecurityCategoryPageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemSecurityCategoryPage) Is Nothing) Then
                Me.tableSystemSecurityCategoryPage.InitVars
            End If
        End If
        Me.tablevueAccountPagePermissionView = CType(MyBase.Tables("vueAccountPagePermissionView"),vueAccountPagePermissionViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountPagePermissionView) Is Nothing) Then
                Me.tablevueAccountPagePermissionView.InitVars
            End If
        End If
        Me.tablevueSystemSecurityCategoryPage = CType(MyBase.Tables("vueSystemSecurityCategoryPage"),vueSystemSecurityCategoryPageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueSystemSecurityCategoryPage) Is Nothing) Then
                Me.tablevueSystemSecurityCategoryPage.InitVars
            End If
        End If
        Me.tablevueAccountRole = CType(MyBase.Tables("vueAccountRole"),vueAccountRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountRole) Is Nothing) Then
                Me.tablevueAccountRole.InitVars
            End If
        End If
        Me.tableGenericCount = CType(MyBase.Tables("GenericCount"),GenericCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenericCount) Is Nothing) Then
                Me.tableGenericCount.InitVars
            End If
        End If
        Me.tablevueExternalAccountEmployee = CType(MyBase.Tables("vueExternalAccountEmployee"),vueExternalAccountEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueExternalAccountEmployee) Is Nothing) Then
                Me.tablevueExternalAccountEmployee.InitVars
            End If
        End If
        Me.tablevueAccountApproval = CType(MyBase.Tables("vueAccountApproval"),vueAccountApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountApproval) Is Nothing) Then
                Me.tablevueAccountApproval.InitVars
            End If
        End If
        Me.tableAccountApprovalPath = CType(MyBase.Tables("AccountApprovalPath"),AccountApprovalPathDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountApprovalPath) Is Nothing) Then
                Me.tableAccountApprovalPath.InitVars
            End If
        End If
        Me.tableSystemApproverType = CType(MyBase.Tables("SystemApproverType"),SystemApproverTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemApproverType) Is Nothing) Then
                Me.tableSystemApproverType.InitVars
            End If
        End If
        Me.tableAccountApprovalType = CType(MyBase.Tables("AccountApprovalType"),AccountApprovalTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountApprovalType) Is Nothing) Then
                Me.tableAccountApprovalType.InitVars
            End If
        End If
        Me.tablevueTimeSheetApproval = CType(MyBase.Tables("vueTimeSheetApproval"),vueTimeSheetApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimeSheetApproval) Is Nothing) Then
                Me.tablevueTimeSheetApproval.InitVars
            End If
        End If
        Me.tableAccountExpenseEntryApproval = CType(MyBase.Tables("AccountExpenseEntryApproval"),AccountExpenseEntryApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseEntryApproval) Is Nothing) Then
                Me.tableAccountExpenseEntryApproval.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryApproval = CType(MyBase.Tables("AccountEmployeeTimeEntryApproval"),AccountEmployeeTimeEntryApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryApproval) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryApproval.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPending = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPending"),vueAccountEmployeeTimeEntryApprovalPendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPending) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPending.InitVars
            End If
        End If
        Me.tablevueAccountProjectRoleBillingRate = CType(MyBase.Tables("vueAccountProjectRoleBillingRate"),vueAccountProjectRoleBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectRoleBillingRate) Is Nothing) Then
                Me.tablevueAccountProjectRoleBillingRate.InitVars
            End If
        End If
        Me.tablevueAccountProjectEmployeeBillingRate = CType(MyBase.Tables("vueAccountProjectEmployeeBillingRate"),vueAccountProjectEmployeeBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectEmployeeBillingRate) Is Nothing) Then
                Me.tablevueAccountProjectEmployeeBillingRate.InitVars
            End If
        End If
        Me.tableAccountPartyDepartment = CType(MyBase.Tables("AccountPartyDepartment"),AccountPartyDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPartyDepartment) Is Nothing) Then
                Me.tableAccountPartyDepartment.InitVars
            End If
        End If
        Me.tablevueAccountPartyDepartment = CType(MyBase.Tables("vueAccountPartyDepartment"),vueAccountPartyDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountPartyDepartment) Is Nothing) Then
                Me.tablevueAccountPartyDepartment.InitVars
            End If
        End If
        Me.tableAccountPartyContact = CType(MyBase.Tables("AccountPartyContact"),AccountPartyContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPartyContact) Is Nothing) Then
                Me.tableAccountPartyContact.InitVars
            End If
        End If
        Me.tablevueAccountPartyContact = CType(MyBase.Tables("vueAccountPartyContact"),vueAccountPartyContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountPartyContact) Is Nothing) Then
                Me.tablevueAccountPartyContact.InitVars
            End If
        End If
        Me.tableSystemEMailNotification = CType(MyBase.Tables("SystemEMailNotification"),SystemEMailNotificationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemEMailNotification) Is Nothing) Then
                Me.tableSystemEMailNotification.InitVars
            End If
        End If
        Me.tableSystemEMailNotificationType = CType(MyBase.Tables("SystemEMailNotificationType"),SystemEMailNotificationTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemEMailNotificationType) Is Nothing) Then
                Me.tableSystemEMailNotificationType.InitVars
            End If
        End If
        Me.tableAccountEMailNotificationPreference = CType(MyBase.Tables("AccountEMailNotificationPreference"),AccountEMailNotificationPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEMailNotificationPreference) Is Nothing) Then
                Me.tableAccountEMailNotificationPreference.InitVars
            End If
        End If
        Me.tablevueAccountEMailNotificationPreference = CType(MyBase.Tables("vueAccountEMailNotificationPreference"),vueAccountEMailNotificationPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEMailNotificationPreference) Is Nothing) Then
                Me.tablevueAccountEMailNotificationPreference.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApproval = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApproval"),vueAccountEmployeeTimeEntryApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApproval) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApproval.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingEMail = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingEMail"),vueAccountEmployeeTimeEntryApprovalPendingEMailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingEMail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingEMail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId"),vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovedEmail = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovedEmail"),vueAccountEmployeeTimeEntryApprovedEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovedEmail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovedEmail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryRejectedEmail = CType(MyBase.Tables("vueAccountEmployeeTimeEntryRejectedEmail"),vueAccountEmployeeTimeEntryRejectedEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryRejectedEmail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryRejectedEmail.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmployeeEmail = CType(MyBase.Tables("vueAccountProjectTaskEmployeeEmail"),vueAccountProjectTaskEmployeeEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmployeeEmail) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmployeeEmail.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmail = CType(MyBase.Tables("vueAccountProjectTaskEmail"),vueAccountProjectTaskEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmail) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmail.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmployeeUpdateEmail = CType(MyBase.Tables("vueAccountProjectTaskEmployeeUpdateEmail"),vueAccountProjectTaskEmployeeUpdateEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmployeeUpdateEmail) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmployeeUpdateEmail.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskUpdateEmail = CType(MyBase.Tables("vueAccountProjectTaskUpdateEmail"),vueAccountProjectTaskUpdateEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskUpdateEmail) Is Nothing) Then
                Me.tablevueAccountProjectTaskUpdateEmail.InitVars
            End If
        End If
        Me.tableAuthentication = CType(MyBase.Tables("Authentication"),AuthenticationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuthentication) Is Nothing) Then
                Me.tableAuthentication.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryWithLastStatus = CType(MyBase.Tables("vueAccountEmployeeTimeEntryWithLastStatus"),vueAccountEmployeeTimeEntryWithLastStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryWithLastStatus) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryWithLastStatus.InitVars
            End If
        End If
        Me.tablevueAccountAttendanceForEmployeeAttendance = CType(MyBase.Tables("vueAccountAttendanceForEmployeeAttendance"),vueAccountAttendanceForEmployeeAttendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountAttendanceForEmployeeAttendance) Is Nothing) Then
                Me.tablevueAccountAttendanceForEmployeeAttendance.InitVars
            End If
        End If
        Me.tablevueAccountProjectEmployeeTask = CType(MyBase.Tables("vueAccountProjectEmployeeTask"),vueAccountProjectEmployeeTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectEmployeeTask) Is Nothing) Then
                Me.tablevueAccountProjectEmployeeTask.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskWithBillingRate = CType(MyBase.Tables("vueAccountProjectTaskWithBillingRate"),vueAccountProjectTaskWithBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskWithBillingRate) Is Nothing) Then
                Me.tablevueAccountProjectTaskWithBillingRate.InitVars
            End If
        End If
        Me.tableAccountPaymentMethod = CType(MyBase.Tables("AccountPaymentMethod"),AccountPaymentMethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPaymentMethod) Is Nothing) Then
                Me.tableAccountPaymentMethod.InitVars
            End If
        End If
        Me.tableAccountTaxCode = CType(MyBase.Tables("AccountTaxCode"),AccountTaxCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTaxCode) Is Nothing) Then
                Me.tableAccountTaxCode.InitVars
            End If
        End If
        Me.tablevueAccountExpenseType = CType(MyBase.Tables("vueAccountExpenseType"),vueAccountExpenseTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseType) Is Nothing) Then
                Me.tablevueAccountExpenseType.InitVars
            End If
        End If
        Me.tablevueAccountExpenseWithTaxCode = CType(MyBase.Tables("vueAccountExpenseWithTaxCode"),vueAccountExpenseWithTaxCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseWithTaxCode) Is Nothing) Then
                Me.tablevueAccountExpenseWithTaxCode.InitVars
            End If
        End If
        Me.tableAccountAttachments = CType(MyBase.Tables("AccountAttachments"),AccountAttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountAttachments) Is Nothing) Then
                Me.tableAccountAttachments.InitVars
            End If
        End If
        Me.tableSystemAttachmentType = CType(MyBase.Tables("SystemAttachmentType"),SystemAttachmentTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemAttachmentType) Is Nothing) Then
                Me.tableSystemAttachmentType.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmail = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmail"),vueAccountExpenseEntryApprovalPendingEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmail) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmail.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId"),vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovedEmail = CType(MyBase.Tables("vueAccountExpenseEntryApprovedEmail"),vueAccountExpenseEntryApprovedEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovedEmail) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovedEmail.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryRejectedEmail = CType(MyBase.Tables("vueAccountExpenseEntryRejectedEmail"),vueAccountExpenseEntryRejectedEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryRejectedEmail) Is Nothing) Then
                Me.tablevueAccountExpenseEntryRejectedEmail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimesheetSubmissionStatus = CType(MyBase.Tables("vueAccountEmployeeTimesheetSubmissionStatus"),vueAccountEmployeeTimesheetSubmissionStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimesheetSubmissionStatus) Is Nothing) Then
                Me.tablevueAccountEmployeeTimesheetSubmissionStatus.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference"),vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId"),vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId.InitVars
            End If
        End If
        Me.tableCountAccountExpenseEntryId = CType(MyBase.Tables("CountAccountExpenseEntryId"),CountAccountExpenseEntryIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountAccountExpenseEntryId) Is Nothing) Then
                Me.tableCountAccountExpenseEntryId.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreference"),vueAccountExpenseEntryApprovalPendingEmailWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.InitVars
            End If
        End If
        Me.tableAccountTaxZone = CType(MyBase.Tables("AccountTaxZone"),AccountTaxZoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTaxZone) Is Nothing) Then
                Me.tableAccountTaxZone.InitVars
            End If
        End If
        Me.tableSystemWorkType = CType(MyBase.Tables("SystemWorkType"),SystemWorkTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemWorkType) Is Nothing) Then
                Me.tableSystemWorkType.InitVars
            End If
        End If
        Me.tableAccountWorkType = CType(MyBase.Tables("AccountWorkType"),AccountWorkTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountWorkType) Is Nothing) Then
                Me.tableAccountWorkType.InitVars
            End If
        End If
        Me.tableAccountExpenseTypeTaxCode = CType(MyBase.Tables("AccountExpenseTypeTaxCode"),AccountExpenseTypeTaxCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountExpenseTypeTaxCode) Is Nothing) Then
                Me.tableAccountExpenseTypeTaxCode.InitVars
            End If
        End If
        Me.tableAccountWorkTypeBillingRate = CType(MyBase.Tables("AccountWorkTypeBillingRate"),AccountWorkTypeBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountWorkTypeBillingRate) Is Nothing) Then
                Me.tableAccountWorkTypeBillingRate.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeWithBillingRate = CType(MyBase.Tables("vueAccountEmployeeWithBillingRate"),vueAccountEmployeeWithBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeWithBillingRate) Is Nothing) Then
                Me.tablevueAccountEmployeeWithBillingRate.InitVars
            End If
        End If
        Me.tablevueAccountProjectForProjectSummary = CType(MyBase.Tables("vueAccountProjectForProjectSummary"),vueAccountProjectForProjectSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectForProjectSummary) Is Nothing) Then
                Me.tablevueAccountProjectForProjectSummary.InitVars
            End If
        End If
        Me.tablevueProjectSummary = CType(MyBase.Tables("vueProjectSummary"),vueProjectSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueProjectSummary) Is Nothing) Then
                Me.tablevueProjectSummary.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryForProjectSummary = CType(MyBase.Tables("vueAccountExpenseEntryForProjectSummary"),vueAccountExpenseEntryForProjectSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryForProjectSummary) Is Nothing) Then
                Me.tablevueAccountExpenseEntryForProjectSummary.InitVars
            End If
        End If
        Me.tableSystemBillingRateType = CType(MyBase.Tables("SystemBillingRateType"),SystemBillingRateTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemBillingRateType) Is Nothing) Then
                Me.tableSystemBillingRateType.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary"),vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryStatus = CType(MyBase.Tables("vueAccountEmployeeTimeEntryStatus"),vueAccountEmployeeTimeEntryStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryStatus) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryStatus.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference"),vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryWithLastStatus = CType(MyBase.Tables("vueAccountExpenseEntryWithLastStatus"),vueAccountExpenseEntryWithLastStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryWithLastStatus) Is Nothing) Then
                Me.tablevueAccountExpenseEntryWithLastStatus.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPending = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPending"),vueAccountExpenseEntryApprovalPendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPending) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPending.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeWorkingDays = CType(MyBase.Tables("vueAccountEmployeeWorkingDays"),vueAccountEmployeeWorkingDaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeWorkingDays) Is Nothing) Then
                Me.tablevueAccountEmployeeWorkingDays.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskTimesheet = CType(MyBase.Tables("vueAccountProjectTaskTimesheet"),vueAccountProjectTaskTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskTimesheet) Is Nothing) Then
                Me.tablevueAccountProjectTaskTimesheet.InitVars
            End If
        End If
        Me.tableAccountProjectTaskTimesheet = CType(MyBase.Tables("AccountProjectTaskTimesheet"),AccountProjectTaskTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTaskTimesheet) Is Nothing) Then
                Me.tableAccountProjectTaskTimesheet.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeProject = CType(MyBase.Tables("vueAccountEmployeeProject"),vueAccountEmployeeProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeProject) Is Nothing) Then
                Me.tablevueAccountEmployeeProject.InitVars
            End If
        End If
        Me.tableSystemInvoiceBillingType = CType(MyBase.Tables("SystemInvoiceBillingType"),SystemInvoiceBillingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemInvoiceBillingType) Is Nothing) Then
                Me.tableSystemInvoiceBillingType.InitVars
            End If
        End If
        Me.tableAccountProjectCode = CType(MyBase.Tables("AccountProjectCode"),AccountProjectCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectCode) Is Nothing) Then
                Me.tableAccountProjectCode.InitVars
            End If
        End If
        Me.tableSystemTimeEntryHoursFormat = CType(MyBase.Tables("SystemTimeEntryHoursFormat"),SystemTimeEntryHoursFormatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemTimeEntryHoursFormat) Is Nothing) Then
                Me.tableSystemTimeEntryHoursFormat.InitVars
            End If
        End If
        Me.tableAccountProjectTimesheet = CType(MyBase.Tables("AccountProjectTimesheet"),AccountProjectTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountProjectTimesheet) Is Nothing) Then
                Me.tableAccountProjectTimesheet.InitVars
            End If
        End If
        Me.tablevueAccountProjectTaskEmployeeForTaskTeam = CType(MyBase.Tables("vueAccountProjectTaskEmployeeForTaskTeam"),vueAccountProjectTaskEmployeeForTaskTeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountProjectTaskEmployeeForTaskTeam) Is Nothing) Then
                Me.tablevueAccountProjectTaskEmployeeForTaskTeam.InitVars
            End If
        End If
        Me.relationFK_Account_AccountType = Me.Relations("FK_Account_AccountType")
        Me.relationFK_AccountDepartment_Account = Me.Relations("FK_AccountDepartment_Account")
        Me.relationFK_AccountProjectType_Account = Me.Relations("FK_AccountProjectType_Account")
        Me.relationFK_AccountRole_Account = Me.Relations("FK_AccountRole_Account")
        Me.relationFK_AccountParty_Account = Me.Relations("FK_AccountParty_Account")
        Me.relationFK_AccountParty_SystemCountry = Me.Relations("FK_AccountParty_SystemCountry")
        Me.relationFK_AccountAbsenceType_Account = Me.Relations("FK_AccountAbsenceType_Account")
        Me.relationFK_AccountProject_Account = Me.Relations("FK_AccountProject_Account")
        Me.relationFK_AccountProject_AccountParty = Me.Relations("FK_AccountProject_AccountParty")
        Me.relationFK_AccountProject_AccountProjectType = Me.Relations("FK_AccountProject_AccountProjectType")
        Me.relationFK_AccountProject_AccountBillingType = Me.Relations("FK_AccountProject_AccountBillingType")
        Me.relationFK_AccountProjectMilestone_Account1 = Me.Relations("FK_AccountProjectMilestone_Account1")
        Me.relationFK_AccountProjectMilestone_AccountProject1 = Me.Relations("FK_AccountProjectMilestone_AccountProject1")
        Me.relationFK_AccountTaskType_Account = Me.Relations("FK_AccountTaskType_Account")
        Me.relationFK_AccountProjectTask_AccountProject = Me.Relations("FK_AccountProjectTask_AccountProject")
        Me.relationFK_AccountProjectTask_AccountTaskType = Me.Relations("FK_AccountProjectTask_AccountTaskType")
        Me.relationFK_Account_Country = Me.Relations("FK_Account_Country")
        Me.relationFK_Account_Currency = Me.Relations("FK_Account_Currency")
        Me.relationFK_AccountEmployeeAttendance_Account = Me.Relations("FK_AccountEmployeeAttendance_Account")
        Me.relationFK_AccountPriority_Account = Me.Relations("FK_AccountPriority_Account")
        Me.relationFK_AccountStatus_Account = Me.Relations("FK_AccountStatus_Account")
        Me.relationFK_AccountEmployeeAttendance_AccountAbsenceType = Me.Relations("FK_AccountEmployeeAttendance_AccountAbsenceType")
        Me.relationFK_AccountProjectTaskComments_AccountProjectTask = Me.Relations("FK_AccountProjectTaskComments_AccountProjectTask")
        Me.relationFK_AccountProjectTaskEmployee_Account = Me.Relations("FK_AccountProjectTaskEmployee_Account")
        Me.relationFK_AccountProjectTaskAttachment_AccountProjectTask = Me.Relations("FK_AccountProjectTaskAttachment_AccountProjectTask")
        Me.relationFK_AccountProjectTask_AccountProjectTask = Me.Relations("FK_AccountProjectTask_AccountProjectTask")
        Me.relationFK_AccountLocation_Account = Me.Relations("FK_AccountLocation_Account")
        Me.relationFK_Account_SystemTimeZone = Me.Relations("FK_Account_SystemTimeZone")
        Me.relationFK_AccountExpenseEntry_Account = Me.Relations("FK_AccountExpenseEntry_Account")
        Me.relationFK_AccountExpenseEntry_AccountExpense = Me.Relations("FK_AccountExpenseEntry_AccountExpense")
        Me.relationFK_AccountExpenseType_Account = Me.Relations("FK_AccountExpenseType_Account")
        Me.relationFK_AccountExpense_Account = Me.Relations("FK_AccountExpense_Account")
        Me.relationFK_AccountProjectEmployee_AccountProject = Me.Relations("FK_AccountProjectEmployee_AccountProject")
        Me.relationFK_AccountProjectRole_AccountProject = Me.Relations("FK_AccountProjectRole_AccountProject")
        Me.relationFK_AccountProjectRole_AccountRole = Me.Relations("FK_AccountProjectRole_AccountRole")
        Me.relationFK_AccountProjectEmployee_Account = Me.Relations("FK_AccountProjectEmployee_Account")
        Me.relationFK_AccountBillingType_Account = Me.Relations("FK_AccountBillingType_Account")
        Me.relationFK_AccountPagePermission_Account = Me.Relations("FK_AccountPagePermission_Account")
        Me.relationFK_AccountApprovalPath_SystemApproverType = Me.Relations("FK_AccountApprovalPath_SystemApproverType")
        Me.relationFK_AccountApprovalType_Account = Me.Relations("FK_AccountApprovalType_Account")
        Me.relationFK_AccountProject_AccountApprovalType = Me.Relations("FK_AccountProject_AccountApprovalType")
        Me.relationFK_AccountProject_AccountApprovalType2 = Me.Relations("FK_AccountProject_AccountApprovalType2")
        Me.relationFK_AccountApprovalPath_AccountApprovalType = Me.Relations("FK_AccountApprovalPath_AccountApprovalType")
        Me.relationFK_AccountExpenseEntryApproval_AccountExpenseEntry = Me.Relations("FK_AccountExpenseEntryApproval_AccountExpenseEntry")
        Me.relationFK_AccountPartyDepartment_AccountParty = Me.Relations("FK_AccountPartyDepartment_AccountParty")
        Me.relationFK_AccountPartyContact_AccountParty = Me.Relations("FK_AccountPartyContact_AccountParty")
        Me.relationFK_AccountEMailNotificationPreference_SystemEMailNotification = Me.Relations("FK_AccountEMailNotificationPreference_SystemEMailNotification")
        Me.relationFK_AccountEMailNotificationPreference_SystemEMailNotificationType = Me.Relations("FK_AccountEMailNotificationPreference_SystemEMailNotificationType")
        Me.relationFK_AccountPagePermission_AccountRole = Me.Relations("FK_AccountPagePermission_AccountRole")
        Me.relationFK_AccountProjectTask_AccountPriority = Me.Relations("FK_AccountProjectTask_AccountPriority")
        Me.relationFK_AccountProjectTask_AccountStatus = Me.Relations("FK_AccountProjectTask_AccountStatus")
        Me.relationFK_AccountProject_AccountStatus = Me.Relations("FK_AccountProject_AccountStatus")
        Me.relationFK_AccountPagePermission_SystemSecurityCategoryPage = Me.Relations("FK_AccountPagePermission_SystemSecurityCategoryPage")
        Me.relationFK_AccountPaymentMethod_Account = Me.Relations("FK_AccountPaymentMethod_Account")
        Me.relationFK_AccountTaxCode_Account = Me.Relations("FK_AccountTaxCode_Account")
        Me.relationFK_AccountExpense_AccountExpenseType = Me.Relations("FK_AccountExpense_AccountExpenseType")
        Me.relationFK_AccountExpenseEntry_AccountPaymentMethod = Me.Relations("FK_AccountExpenseEntry_AccountPaymentMethod")
        Me.relationFK_AccountAttachments_AccountExpenseEntry = Me.Relations("FK_AccountAttachments_AccountExpenseEntry")
        Me.relationFK_AccountExpenseEntry_AccountProject = Me.Relations("FK_AccountExpenseEntry_AccountProject")
        Me.relationFK_AccountExpenseEntry_AccountTaxZone = Me.Relations("FK_AccountExpenseEntry_AccountTaxZone")
        Me.relationFK_AccountTaxCode_AccountTaxZone = Me.Relations("FK_AccountTaxCode_AccountTaxZone")
        Me.relationFK_AccountExpenseTypeTaxCode_AccountTaxCode = Me.Relations("FK_AccountExpenseTypeTaxCode_AccountTaxCode")
        Me.relationFK_AccountExpenseTypeTaxCode_AccountTaxZone = Me.Relations("FK_AccountExpenseTypeTaxCode_AccountTaxZone")
        Me.relationFK_AccountExpenseEntryApproval_AccountApprovalType = Me.Relations("FK_AccountExpenseEntryApproval_AccountApprovalType")
        Me.relationFK_AccountEmployeeTimeEntryApproval_AccountApprovalType = Me.Relations("FK_AccountEmployeeTimeEntryApproval_AccountApprovalType")
        Me.relationFK_AccountEmployeeTimeEntryApproval_AccountApprovalPath = Me.Relations("FK_AccountEmployeeTimeEntryApproval_AccountApprovalPath")
        Me.relationFK_AccountExpenseEntryApproval_AccountApprovalPath = Me.Relations("FK_AccountExpenseEntryApproval_AccountApprovalPath")
        Me.relationFK_AccountProjectTask_AccountProjectTask1 = Me.Relations("FK_AccountProjectTask_AccountProjectTask1")
        Me.relationFK_AccountEmployeeTimeEntry_AccountProject = Me.Relations("FK_AccountEmployeeTimeEntry_AccountProject")
        Me.relationFK_AccountEmployeeTimeEntry_AccountProjectTask = Me.Relations("FK_AccountEmployeeTimeEntry_AccountProjectTask")
        Me.relationFK_AccountEmployeeTimeEntry_AccountWorkType = Me.Relations("FK_AccountEmployeeTimeEntry_AccountWorkType")
        Me.relationFK_AccountWorkingDay_Account = Me.Relations("FK_AccountWorkingDay_Account")
        Me.relationFK_AccountEmployeeTimeEntryApproval_AccountEmployeeTimeEntry = Me.Relations("FK_AccountEmployeeTimeEntryApproval_AccountEmployeeTimeEntry")
        Me.relationFK_AccountWorkTypeBillingRate_AccountWorkType = Me.Relations("FK_AccountWorkTypeBillingRate_AccountWorkType")
        Me.relationFK_AccountProjectTaskComments_AccountProjectTask1 = Me.Relations("FK_AccountProjectTaskComments_AccountProjectTask1")
        Me.relationFK_AccountProjectTaskAttachment_AccountProjectTask1 = Me.Relations("FK_AccountProjectTaskAttachment_AccountProjectTask1")
        Me.relationFK_AccountProjectTask_AccountProjectTask2 = Me.Relations("FK_AccountProjectTask_AccountProjectTask2")
        Me.relationFK_AccountProjectTaskEmployee_AccountProjectTask = Me.Relations("FK_AccountProjectTaskEmployee_AccountProjectTask")
        Me.relationFK_AccountProjectTaskEmployee_AccountProjectTask1 = Me.Relations("FK_AccountProjectTaskEmployee_AccountProjectTask1")
        Me.relationFK_AccountProjectMilestone_AccountProject11 = Me.Relations("FK_AccountProjectMilestone_AccountProject11")
        Me.relationFK_AccountProjectTask_AccountProject1 = Me.Relations("FK_AccountProjectTask_AccountProject1")
        Me.relationFK_AccountProjectEmployee_AccountProject1 = Me.Relations("FK_AccountProjectEmployee_AccountProject1")
        Me.relationFK_AccountExpenseEntry_AccountProject1 = Me.Relations("FK_AccountExpenseEntry_AccountProject1")
        Me.relationFK_AccountProjectRole_AccountProject1 = Me.Relations("FK_AccountProjectRole_AccountProject1")
        Me.relationFK_AccountProject_AccountParty1 = Me.Relations("FK_AccountProject_AccountParty1")
        Me.relationFK_AccountWorkTypeBillingRate_Account = Me.Relations("FK_AccountWorkTypeBillingRate_Account")
        Me.relationFK_AccountExpenseEntry_AccountProjectTask = Me.Relations("FK_AccountExpenseEntry_AccountProjectTask")
        Me.relationFK_AccountExpenseEntry_AccountProjectTask1 = Me.Relations("FK_AccountExpenseEntry_AccountProjectTask1")
    End Sub
    
End Class
