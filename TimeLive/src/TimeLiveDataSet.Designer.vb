Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TimeLiveDataSet"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccount As AccountDataTable
    
    Private tableAccountType As AccountTypeDataTable
    
    Private tableSystemNamePrefix As SystemNamePrefixDataTable
    
    Private tableAccountDepartment As AccountDepartmentDataTable
    
    Private tableSystemCountry As SystemCountryDataTable
    
    Private tableSystemCurrency As SystemCurrencyDataTable
    
    Private tableAccountProjectType As AccountProjectTypeDataTable
    
    Private tableAccountRole As AccountRoleDataTable
    
    Private tableAccountParty As AccountPartyDataTable
    
    Private tableAccountAbsenceType As AccountAbsenceTypeDataTable
    
    Private tableAccountProject As AccountProjectDataTable
    
    Private tableAccountBillingType As AccountBillingTypeDataTable
    
    Private tableAccountProjectMilestone As AccountProjectMilestoneDataTable
    
    Private tableAccountTaskType As AccountTaskTypeDataTable
    
    Private tableAccountProjectTask As AccountProjectTaskDataTable
    
    Private tablevueAccountProjectEmployee As vueAccountProjectEmployeeDataTable
    
    Private tableAccountProjectEmployee As AccountProjectEmployeeDataTable
    
    Private tablevueAccountProjects As vueAccountProjectsDataTable
    
    Private tableSystemDurationUnit As SystemDurationUnitDataTable
    
    Private tableAccountLocation As AccountLocationDataTable
    
    Private tableAccountEmployeeAttendance As AccountEmployeeAttendanceDataTable
    
    Private tableSystemBillingCategory As SystemBillingCategoryDataTable
    
    Private tableAccountPriority As AccountPriorityDataTable
    
    Private tableAccountStatus As AccountStatusDataTable
    
    Private tablevueAccountBillingType As vueAccountBillingTypeDataTable
    
    Private tablevueAccountProjectTask As vueAccountProjectTaskDataTable
    
    Private tablevueAccountEmployeeAttendance As vueAccountEmployeeAttendanceDataTable
    
    Private tableSystemWorkingDay As SystemWorkingDayDataTable
    
    Private tableAccountWorkingDay As AccountWorkingDayDataTable
    
    Private tableAccountProjectTaskComments As AccountProjectTaskCommentsDataTable
    
    Private tablevueAccountProjectTaskComments As vueAccountProjectTaskCommentsDataTable
    
    Private tablevueAccountWorkingDay As vueAccountWorkingDayDataTable
    
    Private tableAccountProjectTaskEmployee As AccountProjectTaskEmployeeDataTable
    
    Private tablevueAccountProjectTaskEmployee As vueAccountProjectTaskEmployeeDataTable
    
    Private tableAccountProjectTaskAttachment As AccountProjectTaskAttachmentDataTable
    
    Private tableIdentityQuery As IdentityQueryDataTable
    
    Private tablevueAccountStatus As vueAccountStatusDataTable
    
    Private tableSystemStatusType As SystemStatusTypeDataTable
    
    Private tableSystemTimeSheetApprovalPath As SystemTimeSheetApprovalPathDataTable
    
    Private tablevueAccountEmployeeTimeEntry As vueAccountEmployeeTimeEntryDataTable
    
    Private tableSystemMasterEMailTemplate As SystemMasterEMailTemplateDataTable
    
    Private tablevueAccountParty As vueAccountPartyDataTable
    
    Private tablesumAccountEmployeeTimeEntryWeekSummary As sumAccountEmployeeTimeEntryWeekSummaryDataTable
    
    Private tablevueAccountEmployeeTimeEntry1 As vueAccountEmployeeTimeEntry1DataTable
    
    Private tablevueAccountProjectEmployeFullJoin As vueAccountProjectEmployeFullJoinDataTable
    
    Private tablevueAccountProjectTaskEmployeeForFullJoin As vueAccountProjectTaskEmployeeForFullJoinDataTable
    
    Private tablevueEmployeeProjectUtilizationReport As vueEmployeeProjectUtilizationReportDataTable
    
    Private tablevueAccount As vueAccountDataTable
    
    Private tablevueAccountProjectTaskEmployeeForFullJoin1 As vueAccountProjectTaskEmployeeForFullJoin1DataTable
    
    Private tableAccountExpenseType As AccountExpenseTypeDataTable
    
    Private tableAccountExpense As AccountExpenseDataTable
    
    Private tablevueAccountExpense As vueAccountExpenseDataTable
    
    Private tableSystemTimeZone As SystemTimeZoneDataTable
    
    Private tableAccountEmployeeProjectPreferences As AccountEmployeeProjectPreferencesDataTable
    
    Private tableAccountExpenseEntry As AccountExpenseEntryDataTable
    
    Private tablevueAccountExpenseEntry As vueAccountExpenseEntryDataTable
    
    Private tablevueAccountProjectTaskWithPreferences As vueAccountProjectTaskWithPreferencesDataTable
    
    Private tablevueAccountExpenseEntryForReport As vueAccountExpenseEntryForReportDataTable
    
    Private tablevueAccountProjectTaskForReport As vueAccountProjectTaskForReportDataTable
    
    Private tablevueAccountAttendanceForLeaveSummary As vueAccountAttendanceForLeaveSummaryDataTable
    
    Private tablevueAccountAttendanceForEmployeeAbsenceDetail As vueAccountAttendanceForEmployeeAbsenceDetailDataTable
    
    Private tableAudit As AuditDataTable
    
    Private tablevueAudit As vueAuditDataTable
    
    Private tablevueAccountAttendanceForAttendanceDetail As vueAccountAttendanceForAttendanceDetailDataTable
    
    Private tableLTCustomer As LTCustomerDataTable
    
    Private tableSystemPackageType As SystemPackageTypeDataTable
    
    Private tableLTCustomerPayment As LTCustomerPaymentDataTable
    
    Private tablevueAccountProjectTaskAttachment As vueAccountProjectTaskAttachmentDataTable
    
    Private tablevueAccountEmployeeTimeEntryForTaskBillingReport As vueAccountEmployeeTimeEntryForTaskBillingReportDataTable
    
    Private tablevueAccountExpenseEntryForDetailExpenseReport As vueAccountExpenseEntryForDetailExpenseReportDataTable
    
    Private tableSystemCustomerRequestType As SystemCustomerRequestTypeDataTable
    
    Private tableMyProjectTasksCount As MyProjectTasksCountDataTable
    
    Private tablevueAccountPagePermission As vueAccountPagePermissionDataTable
    
    Private tableSystemProjectBillingRateType As SystemProjectBillingRateTypeDataTable
    
    Private tablevueAccountProjectRole As vueAccountProjectRoleDataTable
    
    Private tablevueAccountProjectRoleFullJoin As vueAccountProjectRoleFullJoinDataTable
    
    Private tableAccountProjectRole As AccountProjectRoleDataTable
    
    Private tableAccountPagePermission As AccountPagePermissionDataTable
    
    Private tableSystemSecurityCategoryPage As SystemSecurityCategoryPageDataTable
    
    Private tablevueAccountPagePermissionView As vueAccountPagePermissionViewDataTable
    
    Private tablevueSystemSecurityCategoryPage As vueSystemSecurityCategoryPageDataTable
    
    Private tablevueAccountRole As vueAccountRoleDataTable
    
    Private tableGenericCount As GenericCountDataTable
    
    Private tablevueExternalAccountEmployee As vueExternalAccountEmployeeDataTable
    
    Private tablevueAccountApproval As vueAccountApprovalDataTable
    
    Private tableAccountApprovalPath As AccountApprovalPathDataTable
    
    Private tableSystemApproverType As SystemApproverTypeDataTable
    
    Private tableAccountApprovalType As AccountApprovalTypeDataTable
    
    Private tablevueTimeSheetApproval As vueTimeSheetApprovalDataTable
    
    Private tableAccountExpenseEntryApproval As AccountExpenseEntryApprovalDataTable
    
    Private tableAccountEmployeeTimeEntryApproval As AccountEmployeeTimeEntryApprovalDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPending As vueAccountEmployeeTimeEntryApprovalPendingDataTable
    
    Private tablevueAccountProjectRoleBillingRate As vueAccountProjectRoleBillingRateDataTable
    
    Private tablevueAccountProjectEmployeeBillingRate As vueAccountProjectEmployeeBillingRateDataTable
    
    Private tableAccountPartyDepartment As AccountPartyDepartmentDataTable
    
    Private tablevueAccountPartyDepartment As vueAccountPartyDepartmentDataTable
    
    Private tableAccountPartyContact As AccountPartyContactDataTable
    
    Private tablevueAccountPartyContact As vueAccountPartyContactDataTable
    
    Private tableSystemEMailNotification As SystemEMailNotificationDataTable
    
    Private tableSystemEMailNotificationType As SystemEMailNotificationTypeDataTable
    
    Private tableAccountEMailNotificationPreference As AccountEMailNotificationPreferenceDataTable
    
    Private tablevueAccountEMailNotificationPreference As vueAccountEMailNotificationPreferenceDataTable
    
    Private tablevueAccountEmployeeTimeEntryApproval As vueAccountEmployeeTimeEntryApprovalDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingEMail As vueAccountEmployeeTimeEntryApprovalPendingEMailDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId As vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovedEmail As vueAccountEmployeeTimeEntryApprovedEmailDataTable
    
    Private tablevueAccountEmployeeTimeEntryRejectedEmail As vueAccountEmployeeTimeEntryRejectedEmailDataTable
    
    Private tablevueAccountProjectTaskEmployeeEmail As vueAccountProjectTaskEmployeeEmailDataTable
    
    Private tablevueAccountProjectTaskEmail As vueAccountProjectTaskEmailDataTable
    
    Private tablevueAccountProjectTaskEmployeeUpdateEmail As vueAccountProjectTaskEmployeeUpdateEmailDataTable
    
    Private tablevueAccountProjectTaskUpdateEmail As vueAccountProjectTaskUpdateEmailDataTable
    
    Private tableAuthentication As AuthenticationDataTable
    
    Private tablevueAccountEmployeeTimeEntryWithLastStatus As vueAccountEmployeeTimeEntryWithLastStatusDataTable
    
    Private tablevueAccountAttendanceForEmployeeAttendance As vueAccountAttendanceForEmployeeAttendanceDataTable
    
    Private tablevueAccountProjectEmployeeTask As vueAccountProjectEmployeeTaskDataTable
    
    Private tablevueAccountProjectTaskWithBillingRate As vueAccountProjectTaskWithBillingRateDataTable
    
    Private tableAccountPaymentMethod As AccountPaymentMethodDataTable
    
    Private tableAccountTaxCode As AccountTaxCodeDataTable
    
    Private tablevueAccountExpenseType As vueAccountExpenseTypeDataTable
    
    Private tablevueAccountExpenseWithTaxCode As vueAccountExpenseWithTaxCodeDataTable
    
    Private tableAccountAttachments As AccountAttachmentsDataTable
    
    Private tableSystemAttachmentType As SystemAttachmentTypeDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmail As vueAccountExpenseEntryApprovalPendingEmailDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable
    
    Private tablevueAccountExpenseEntryApprovedEmail As vueAccountExpenseEntryApprovedEmailDataTable
    
    Private tablevueAccountExpenseEntryRejectedEmail As vueAccountExpenseEntryRejectedEmailDataTable
    
    Private tablevueAccountEmployeeTimesheetSubmissionStatus As vueAccountEmployeeTimesheetSubmissionStatusDataTable
    
    Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceDataTable
    
    Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeIdDataTable
    
    Private tableCountAccountExpenseEntryId As CountAccountExpenseEntryIdDataTable
    
    Private tablevueAccountExpenseEntryApprovalPendingEmailWithPreference As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceDataTable
    
    Private tableAccountTaxZone As AccountTaxZoneDataTable
    
    Private tableSystemWorkType As SystemWorkTypeDataTable
    
    Private tableAccountWorkType As AccountWorkTypeDataTable
    
    Private tableAccountExpenseTypeTaxCode As AccountExpenseTypeTaxCodeDataTable
    
    Private tableAccountWorkTypeBillingRate As AccountWorkTypeBillingRateDataTable
    
    Private tablevueAccountEmployeeWithBillingRate As vueAccountEmployeeWithBillingRateDataTable
    
    Private tablevueAccountProjectForProjectSummary As vueAccountProjectForProjectSummaryDataTable
    
    Private tablevueProjectSummary As vueProjectSummaryDataTable
    
    Private tablevueAccountExpenseEntryForProjectSummary As vueAccountExpenseEntryForProjectSummaryDataTable
    
    Private tableSystemBillingRateType As SystemBillingRateTypeDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryDataTable
    
    Private tablevueAccountEmployeeTimeEntryStatus As vueAccountEmployeeTimeEntryStatusDataTable
    
    Private tablevueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference As vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceDataTable
    
    Private tablevueAccountExpenseEntryWithLastStatus As vueAccountExpenseEntryWithLastStatusDataTable
    
    Private tablevueAccountExpenseEntryApprovalPending As vueAccountExpenseEntryApprovalPendingDataTable
    
    Private tablevueAccountEmployeeWorkingDays As vueAccountEmployeeWorkingDaysDataTable
    
    Private tablevueAccountProjectTaskTimesheet As vueAccountProjectTaskTimesheetDataTable
    
    Private tableAccountProjectTaskTimesheet As AccountProjectTaskTimesheetDataTable
    
    Private tablevueAccountEmployeeProject As vueAccountEmployeeProjectDataTable
    
    Private tableSystemInvoiceBillingType As SystemInvoiceBillingTypeDataTable
    
    Private tableAccountProjectCode As AccountProjectCodeDataTable
    
    Private tableSystemTimeEntryHoursFormat As SystemTimeEntryHoursFormatDataTable
    
    Private tableAccountProjectTimesheet As AccountProjectTimesheetDataTable
    
    Private tablevueAccountProjectTaskEmployeeForTaskTeam As vueAccountProjectTaskEmployeeForTaskTeamDataTable
    
    Private relationFK_Account_AccountType As Global.System.Data.DataRelation
    
    Private relationFK_AccountDepartment_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectType_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountRole_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountParty_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountParty_SystemCountry As Global.System.Data.DataRelation
    
    Private relationFK_AccountAbsenceType_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountParty As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountProjectType As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountBillingType As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectMilestone_Account1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectMilestone_AccountProject1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountTaskType_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountProject As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountTaskType As Global.System.Data.DataRelation
    
    Private relationFK_Account_Country As Global.System.Data.DataRelation
    
    Private relationFK_Account_Currency As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeAttendance_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountPriority_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountStatus_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeAttendance_AccountAbsenceType As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskComments_AccountProjectTask As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskEmployee_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskAttachment_AccountProjectTask As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountProjectTask As Global.System.Data.DataRelation
    
    Private relationFK_AccountLocation_Account As Global.System.Data.DataRelation
    
    Private relationFK_Account_SystemTimeZone As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountExpense As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseType_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpense_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectEmployee_AccountProject As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectRole_AccountProject As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectRole_AccountRole As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectEmployee_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountBillingType_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountPagePermission_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountApprovalPath_SystemApproverType As Global.System.Data.DataRelation
    
    Private relationFK_AccountApprovalType_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountApprovalType As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountApprovalType2 As Global.System.Data.DataRelation
    
    Private relationFK_AccountApprovalPath_AccountApprovalType As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntryApproval_AccountExpenseEntry As Global.System.Data.DataRelation
    
    Private relationFK_AccountPartyDepartment_AccountParty As Global.System.Data.DataRelation
    
    Private relationFK_AccountPartyContact_AccountParty As Global.System.Data.DataRelation
    
    Private relationFK_AccountEMailNotificationPreference_SystemEMailNotification As Global.System.Data.DataRelation
    
    Private relationFK_AccountEMailNotificationPreference_SystemEMailNotificationType As Global.System.Data.DataRelation
    
    Private relationFK_AccountPagePermission_AccountRole As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountPriority As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountStatus As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountStatus As Global.System.Data.DataRelation
    
    Private relationFK_AccountPagePermission_SystemSecurityCategoryPage As Global.System.Data.DataRelation
    
    Private relationFK_AccountPaymentMethod_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountTaxCode_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpense_AccountExpenseType As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountPaymentMethod As Global.System.Data.DataRelation
    
    Private relationFK_AccountAttachments_AccountExpenseEntry As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountProject As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountTaxZone As Global.System.Data.DataRelation
    
    Private relationFK_AccountTaxCode_AccountTaxZone As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseTypeTaxCode_AccountTaxCode As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseTypeTaxCode_AccountTaxZone As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntryApproval_AccountApprovalType As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntryApproval_AccountApprovalType As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntryApproval_AccountApprovalPath As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntryApproval_AccountApprovalPath As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountProjectTask1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntry_AccountProject As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntry_AccountProjectTask As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntry_AccountWorkType As Global.System.Data.DataRelation
    
    Private relationFK_AccountWorkingDay_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountEmployeeTimeEntryApproval_AccountEmployeeTimeEntry As Global.System.Data.DataRelation
    
    Private relationFK_AccountWorkTypeBillingRate_AccountWorkType As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskComments_AccountProjectTask1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskAttachment_AccountProjectTask1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountProjectTask2 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskEmployee_AccountProjectTask As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTaskEmployee_AccountProjectTask1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectMilestone_AccountProject11 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectTask_AccountProject1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectEmployee_AccountProject1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountProject1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProjectRole_AccountProject1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountProject_AccountParty1 As Global.System.Data.DataRelation
    
    Private relationFK_AccountWorkTypeBillingRate_Account As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountProjectTask As Global.System.Data.DataRelation
    
    Private relationFK_AccountExpenseEntry_AccountProjectTask1 As Global.System.Data.DataRelation
    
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
    
End Class
