Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Account")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDataTable(ds.Tables("Account")))
            End If
            If (Not (ds.Tables("AccountType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTypeDataTable(ds.Tables("AccountType")))
            End If
            If (Not (ds.Tables("SystemNamePrefix")) Is Nothing) Then
                MyBase.Tables.Add(New SystemNamePrefixDataTable(ds.Tables("SystemNamePrefix")))
            End If
            If (Not (ds.Tables("AccountDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDepartmentDataTable(ds.Tables("AccountDepartment")))
            End If
            If (Not (ds.Tables("SystemCountry")) Is Nothing) Then
                MyBase.Tables.Add(New SystemCountryDataTable(ds.Tables("SystemCountry")))
            End If
            If (Not (ds.Tables("SystemCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New SystemCurrencyDataTable(ds.Tables("SystemCurrency")))
            End If
            If (Not (ds.Tables("AccountProjectType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTypeDataTable(ds.Tables("AccountProjectType")))
            End If
            If (Not (ds.Tables("AccountRole")) Is Nothing) Then
                MyBase.Tables.Add(New AccountRoleDataTable(ds.Tables("AccountRole")))
            End If
            If (Not (ds.Tables("AccountParty")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPartyDataTable(ds.Tables("AccountParty")))
            End If
            If (Not (ds.Tables("AccountAbsenceType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountAbsenceTypeDataTable(ds.Tables("AccountAbsenceType")))
            End If
            If (Not (ds.Tables("AccountProject")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectDataTable(ds.Tables("AccountProject")))
            End If
            If (Not (ds.Tables("AccountBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountBillingTypeDataTable(ds.Tables("AccountBillingType")))
            End If
            If (Not (ds.Tables("AccountProjectMilestone")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectMilestoneDataTable(ds.Tables("AccountProjectMilestone")))
            End If
            If (Not (ds.Tables("AccountTaskType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaskTypeDataTable(ds.Tables("AccountTaskType")))
            End If
            If (Not (ds.Tables("AccountProjectTask")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskDataTable(ds.Tables("AccountProjectTask")))
            End If
            If (Not (ds.Tables("vueAccountProjectEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectEmployeeDataTable(ds.Tables("vueAccountProjectEmployee")))
            End If
            If (Not (ds.Tables("AccountProjectEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectEmployeeDataTable(ds.Tables("AccountProjectEmployee")))
            End If
            If (Not (ds.Tables("vueAccountProjects")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectsDataTable(ds.Tables("vueAccountProjects")))
            End If
            If (Not (ds.Tables("SystemDurationUnit")) Is Nothing) Then
                MyBase.Tables.Add(New SystemDurationUnitDataTable(ds.Tables("SystemDurationUnit")))
            End If
            If (Not (ds.Tables("AccountLocation")) Is Nothing) Then
                MyBase.Tables.Add(New AccountLocationDataTable(ds.Tables("AccountLocation")))
            End If
            If (Not (ds.Tables("AccountEmployeeAttendance")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeAttendanceDataTable(ds.Tables("AccountEmployeeAttendance")))
            End If
            If (Not (ds.Tables("SystemBillingCategory")) Is Nothing) Then
                MyBase.Tables.Add(New SystemBillingCategoryDataTable(ds.Tables("SystemBillingCategory")))
            End If
            If (Not (ds.Tables("AccountPriority")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPriorityDataTable(ds.Tables("AccountPriority")))
            End If
            If (Not (ds.Tables("AccountStatus")) Is Nothing) Then
                MyBase.Tables.Add(New AccountStatusDataTable(ds.Tables("AccountStatus")))
            End If
            If (Not (ds.Tables("vueAccountBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountBillingTypeDataTable(ds.Tables("vueAccountBillingType")))
            End If
            If (Not (ds.Tables("vueAccountProjectTask")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskDataTable(ds.Tables("vueAccountProjectTask")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeAttendance")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeAttendanceDataTable(ds.Tables("vueAccountEmployeeAttendance")))
            End If
            If (Not (ds.Tables("SystemWorkingDay")) Is Nothing) Then
                MyBase.Tables.Add(New SystemWorkingDayDataTable(ds.Tables("SystemWorkingDay")))
            End If
            If (Not (ds.Tables("AccountWorkingDay")) Is Nothing) Then
                MyBase.Tables.Add(New AccountWorkingDayDataTable(ds.Tables("AccountWorkingDay")))
            End If
            If (Not (ds.Tables("AccountProjectTaskComments")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskCommentsDataTable(ds.Tables("AccountProjectTaskComments")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskComments")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskCommentsDataTable(ds.Tables("vueAccountProjectTaskComments")))
            End If
            If (Not (ds.Tables("vueAccountWorkingDay")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountWorkingDayDataTable(ds.Tables("vueAccountWorkingDay")))
            End If
            If (Not (ds.Tables("AccountProjectTaskEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskEmployeeDataTable(ds.Tables("AccountProjectTaskEmployee")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmployeeDataTable(ds.Tables("vueAccountProjectTaskEmployee")))
            End If
            If (Not (ds.Tables("AccountProjectTaskAttachment")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskAttachmentDataTable(ds.Tables("AccountProjectTaskAttachment")))
            End If
            If (Not (ds.Tables("IdentityQuery")) Is Nothing) Then
                MyBase.Tables.Add(New IdentityQueryDataTable(ds.Tables("IdentityQuery")))
            End If
            If (Not (ds.Tables("vueAccountStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountStatusDataTable(ds.Tables("vueAccountStatus")))
            End If
            If (Not (ds.Tables("SystemStatusType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemStatusTypeDataTable(ds.Tables("SystemStatusType")))
            End If
            If (Not (ds.Tables("SystemTimeSheetApprovalPath")) Is Nothing) Then
                MyBase.Tables.Add(New SystemTimeSheetApprovalPathDataTable(ds.Tables("SystemTimeSheetApprovalPath")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntry")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryDataTable(ds.Tables("vueAccountEmployeeTimeEntry")))
            End If
            If (Not (ds.Tables("SystemMasterEMailTemplate")) Is Nothing) Then
                MyBase.Tables.Add(New SystemMasterEMailTemplateDataTable(ds.Tables("SystemMasterEMailTemplate")))
            End If
            If (Not (ds.Tables("vueAccountParty")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountPartyDataTable(ds.Tables("vueAccountParty")))
            End If
            If (Not (ds.Tables("sumAccountEmployeeTimeEntryWeekSummary")) Is Nothing) Then
                MyBase.Tables.Add(New sumAccountEmployeeTimeEntryWeekSummaryDataTable(ds.Tables("sumAccountEmployeeTimeEntryWeekSummary")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntry1")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntry1DataTable(ds.Tables("vueAccountEmployeeTimeEntry1")))
            End If
            If (Not (ds.Tables("vueAccountProjectEmployeFullJoin")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectEmployeFullJoinDataTable(ds.Tables("vueAccountProjectEmployeFullJoin")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmployeeForFullJoin")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmployeeForFullJoinDataTable(ds.Tables("vueAccountProjectTaskEmployeeForFullJoin")))
            End If
            If (Not (ds.Tables("vueEmployeeProjectUtilizationReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueEmployeeProjectUtilizationReportDataTable(ds.Tables("vueEmployeeProjectUtilizationReport")))
            End If
            If (Not (ds.Tables("vueAccount")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountDataTable(ds.Tables("vueAccount")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmployeeForFullJoin1")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmployeeForFullJoin1DataTable(ds.Tables("vueAccountProjectTaskEmployeeForFullJoin1")))
            End If
            If (Not (ds.Tables("AccountExpenseType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseTypeDataTable(ds.Tables("AccountExpenseType")))
            End If
            If (Not (ds.Tables("AccountExpense")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseDataTable(ds.Tables("AccountExpense")))
            End If
            If (Not (ds.Tables("vueAccountExpense")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseDataTable(ds.Tables("vueAccountExpense")))
            End If
            If (Not (ds.Tables("SystemTimeZone")) Is Nothing) Then
                MyBase.Tables.Add(New SystemTimeZoneDataTable(ds.Tables("SystemTimeZone")))
            End If
            If (Not (ds.Tables("AccountEmployeeProjectPreferences")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeProjectPreferencesDataTable(ds.Tables("AccountEmployeeProjectPreferences")))
            End If
            If (Not (ds.Tables("AccountExpenseEntry")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseEntryDataTable(ds.Tables("AccountExpenseEntry")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntry")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryDataTable(ds.Tables("vueAccountExpenseEntry")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskWithPreferences")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskWithPreferencesDataTable(ds.Tables("vueAccountProjectTaskWithPreferences")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryForReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryForReportDataTable(ds.Tables("vueAccountExpenseEntryForReport")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskForReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskForReportDataTable(ds.Tables("vueAccountProjectTaskForReport")))
            End If
            If (Not (ds.Tables("vueAccountAttendanceForLeaveSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountAttendanceForLeaveSummaryDataTable(ds.Tables("vueAccountAttendanceForLeaveSummary")))
            End If
            If (Not (ds.Tables("vueAccountAttendanceForEmployeeAbsenceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountAttendanceForEmployeeAbsenceDetailDataTable(ds.Tables("vueAccountAttendanceForEmployeeAbsenceDetail")))
            End If
            If (Not (ds.Tables("Audit")) Is Nothing) Then
                MyBase.Tables.Add(New AuditDataTable(ds.Tables("Audit")))
            End If
            If (Not (ds.Tables("vueAudit")) Is Nothing) Then
                MyBase.Tables.Add(New vueAuditDataTable(ds.Tables("vueAudit")))
            End If
            If (Not (ds.Tables("vueAccountAttendanceForAttendanceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountAttendanceForAttendanceDetailDataTable(ds.Tables("vueAccountAttendanceForAttendanceDetail")))
            End If
            If (Not (ds.Tables("LTCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New LTCustomerDataTable(ds.Tables("LTCustomer")))
            End If
            If (Not (ds.Tables("SystemPackageType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemPackageTypeDataTable(ds.Tables("SystemPackageType")))
            End If
            If (Not (ds.Tables("LTCustomerPayment")) Is Nothing) Then
                MyBase.Tables.Add(New LTCustomerPaymentDataTable(ds.Tables("LTCustomerPayment")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskAttachment")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskAttachmentDataTable(ds.Tables("vueAccountProjectTaskAttachment")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForTaskBillingReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForTaskBillingReportDataTable(ds.Tables("vueAccountEmployeeTimeEntryForTaskBillingReport")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryForDetailExpenseReport")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryForDetailExpenseReportDataTable(ds.Tables("vueAccountExpenseEntryForDetailExpenseReport")))
            End If
            If (Not (ds.Tables("SystemCustomerRequestType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemCustomerRequestTypeDataTable(ds.Tables("SystemCustomerRequestType")))
            End If
            If (Not (ds.Tables("MyProjectTasksCount")) Is Nothing) Then
                MyBase.Tables.Add(New MyProjectTasksCountDataTable(ds.Tables("MyProjectTasksCount")))
            End If
            If (Not (ds.Tables("vueAccountPagePermission")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountPagePermissionDataTable(ds.Tables("vueAccountPagePermission")))
            End If
            If (Not (ds.Tables("SystemProjectBillingRateType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemProjectBillingRateTypeDataTable(ds.Tables("SystemProjectBillingRateType")))
            End If
            If (Not (ds.Tables("vueAccountProjectRole")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectRoleDataTable(ds.Tables("vueAccountProjectRole")))
            End If
            If (Not (ds.Tables("vueAccountProjectRoleFullJoin")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectRoleFullJoinDataTable(ds.Tables("vueAccountProjectRoleFullJoin")))
            End If
            If (Not (ds.Tables("AccountProjectRole")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectRoleDataTable(ds.Tables("AccountProjectRole")))
            End If
            If (Not (ds.Tables("AccountPagePermission")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPagePermissionDataTable(ds.Tables("AccountPagePermission")))
            End If
            If (Not (ds.Tables("SystemSecurityCategoryPage")) Is Nothing) Then
                MyBase.Tables.Add(New SystemSecurityCategoryPageDataTable(ds.Tables("SystemSecurityCategoryPage")))
            End If
            If (Not (ds.Tables("vueAccountPagePermissionView")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountPagePermissionViewDataTable(ds.Tables("vueAccountPagePermissionView")))
            End If
            If (Not (ds.Tables("vueSystemSecurityCategoryPage")) Is Nothing) Then
                MyBase.Tables.Add(New vueSystemSecurityCategoryPageDataTable(ds.Tables("vueSystemSecurityCategoryPage")))
            End If
            If (Not (ds.Tables("vueAccountRole")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountRoleDataTable(ds.Tables("vueAccountRole")))
            End If
            If (Not (ds.Tables("GenericCount")) Is Nothing) Then
                MyBase.Tables.Add(New GenericCountDataTable(ds.Tables("GenericCount")))
            End If
            If (Not (ds.Tables("vueExternalAccountEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New vueExternalAccountEmployeeDataTable(ds.Tables("vueExternalAccountEmployee")))
            End If
            If (Not (ds.Tables("vueAccountApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountApprovalDataTable(ds.Tables("vueAccountApproval")))
            End If
            If (Not (ds.Tables("AccountApprovalPath")) Is Nothing) Then
                MyBase.Tables.Add(New AccountApprovalPathDataTable(ds.Tables("AccountApprovalPath")))
            End If
            If (Not (ds.Tables("SystemApproverType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemApproverTypeDataTable(ds.Tables("SystemApproverType")))
            End If
            If (Not (ds.Tables("AccountApprovalType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountApprovalTypeDataTable(ds.Tables("AccountApprovalType")))
            End If
            If (Not (ds.Tables("vueTimeSheetApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeSheetApprovalDataTable(ds.Tables("vueTimeSheetApproval")))
            End If
            If (Not (ds.Tables("AccountExpenseEntryApproval")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseEntryApprovalDataTable(ds.Tables("AccountExpenseEntryApproval")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryApproval")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryApprovalDataTable(ds.Tables("AccountEmployeeTimeEntryApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPending")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPending")))
            End If
            If (Not (ds.Tables("vueAccountProjectRoleBillingRate")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectRoleBillingRateDataTable(ds.Tables("vueAccountProjectRoleBillingRate")))
            End If
            If (Not (ds.Tables("vueAccountProjectEmployeeBillingRate")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectEmployeeBillingRateDataTable(ds.Tables("vueAccountProjectEmployeeBillingRate")))
            End If
            If (Not (ds.Tables("AccountPartyDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPartyDepartmentDataTable(ds.Tables("AccountPartyDepartment")))
            End If
            If (Not (ds.Tables("vueAccountPartyDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountPartyDepartmentDataTable(ds.Tables("vueAccountPartyDepartment")))
            End If
            If (Not (ds.Tables("AccountPartyContact")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPartyContactDataTable(ds.Tables("AccountPartyContact")))
            End If
            If (Not (ds.Tables("vueAccountPartyContact")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountPartyContactDataTable(ds.Tables("vueAccountPartyContact")))
            End If
            If (Not (ds.Tables("SystemEMailNotification")) Is Nothing) Then
                MyBase.Tables.Add(New SystemEMailNotificationDataTable(ds.Tables("SystemEMailNotification")))
            End If
            If (Not (ds.Tables("SystemEMailNotificationType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemEMailNotificationTypeDataTable(ds.Tables("SystemEMailNotificationType")))
            End If
            If (Not (ds.Tables("AccountEMailNotificationPreference")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEMailNotificationPreferenceDataTable(ds.Tables("AccountEMailNotificationPreference")))
            End If
            If (Not (ds.Tables("vueAccountEMailNotificationPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEMailNotificationPreferenceDataTable(ds.Tables("vueAccountEMailNotificationPreference")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalDataTable(ds.Tables("vueAccountEmployeeTimeEntryApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEMail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEMailDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEMail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovedEmailDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovedEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryRejectedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryRejectedEmailDataTable(ds.Tables("vueAccountEmployeeTimeEntryRejectedEmail")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmployeeEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmployeeEmailDataTable(ds.Tables("vueAccountProjectTaskEmployeeEmail")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmailDataTable(ds.Tables("vueAccountProjectTaskEmail")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmployeeUpdateEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmployeeUpdateEmailDataTable(ds.Tables("vueAccountProjectTaskEmployeeUpdateEmail")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskUpdateEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskUpdateEmailDataTable(ds.Tables("vueAccountProjectTaskUpdateEmail")))
            End If
            If (Not (ds.Tables("Authentication")) Is Nothing) Then
                MyBase.Tables.Add(New AuthenticationDataTable(ds.Tables("Authentication")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithLastStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithLastStatusDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithLastStatus")))
            End If
            If (Not (ds.Tables("vueAccountAttendanceForEmployeeAttendance")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountAttendanceForEmployeeAttendanceDataTable(ds.Tables("vueAccountAttendanceForEmployeeAttendance")))
            End If
            If (Not (ds.Tables("vueAccountProjectEmployeeTask")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectEmployeeTaskDataTable(ds.Tables("vueAccountProjectEmployeeTask")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskWithBillingRate")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskWithBillingRateDataTable(ds.Tables("vueAccountProjectTaskWithBillingRate")))
            End If
            If (Not (ds.Tables("AccountPaymentMethod")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPaymentMethodDataTable(ds.Tables("AccountPaymentMethod")))
            End If
            If (Not (ds.Tables("AccountTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaxCodeDataTable(ds.Tables("AccountTaxCode")))
            End If
            If (Not (ds.Tables("vueAccountExpenseType")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseTypeDataTable(ds.Tables("vueAccountExpenseType")))
            End If
            If (Not (ds.Tables("vueAccountExpenseWithTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseWithTaxCodeDataTable(ds.Tables("vueAccountExpenseWithTaxCode")))
            End If
            If (Not (ds.Tables("AccountAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New AccountAttachmentsDataTable(ds.Tables("AccountAttachments")))
            End If
            If (Not (ds.Tables("SystemAttachmentType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemAttachmentTypeDataTable(ds.Tables("SystemAttachmentType")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmail")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeIdDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByApproverEmployeeId")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovedEmailDataTable(ds.Tables("vueAccountExpenseEntryApprovedEmail")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryRejectedEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryRejectedEmailDataTable(ds.Tables("vueAccountExpenseEntryRejectedEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimesheetSubmissionStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimesheetSubmissionStatusDataTable(ds.Tables("vueAccountEmployeeTimesheetSubmissionStatus")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeIdDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceGroupByAccountEmployeeId")))
            End If
            If (Not (ds.Tables("CountAccountExpenseEntryId")) Is Nothing) Then
                MyBase.Tables.Add(New CountAccountExpenseEntryIdDataTable(ds.Tables("CountAccountExpenseEntryId")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreference")))
            End If
            If (Not (ds.Tables("AccountTaxZone")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaxZoneDataTable(ds.Tables("AccountTaxZone")))
            End If
            If (Not (ds.Tables("SystemWorkType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemWorkTypeDataTable(ds.Tables("SystemWorkType")))
            End If
            If (Not (ds.Tables("AccountWorkType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountWorkTypeDataTable(ds.Tables("AccountWorkType")))
            End If
            If (Not (ds.Tables("AccountExpenseTypeTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseTypeTaxCodeDataTable(ds.Tables("AccountExpenseTypeTaxCode")))
            End If
            If (Not (ds.Tables("AccountWorkTypeBillingRate")) Is Nothing) Then
                MyBase.Tables.Add(New AccountWorkTypeBillingRateDataTable(ds.Tables("AccountWorkTypeBillingRate")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeWithBillingRate")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeWithBillingRateDataTable(ds.Tables("vueAccountEmployeeWithBillingRate")))
            End If
            If (Not (ds.Tables("vueAccountProjectForProjectSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectForProjectSummaryDataTable(ds.Tables("vueAccountProjectForProjectSummary")))
            End If
            If (Not (ds.Tables("vueProjectSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueProjectSummaryDataTable(ds.Tables("vueProjectSummary")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryForProjectSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryForProjectSummaryDataTable(ds.Tables("vueAccountExpenseEntryForProjectSummary")))
            End If
            If (Not (ds.Tables("SystemBillingRateType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemBillingRateTypeDataTable(ds.Tables("SystemBillingRateType")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummary")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryStatusDataTable(ds.Tables("vueAccountEmployeeTimeEntryStatus")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreferenceDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingEmailWithPreference")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryWithLastStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryWithLastStatusDataTable(ds.Tables("vueAccountExpenseEntryWithLastStatus")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPending")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingDataTable(ds.Tables("vueAccountExpenseEntryApprovalPending")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeWorkingDays")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeWorkingDaysDataTable(ds.Tables("vueAccountEmployeeWorkingDays")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskTimesheetDataTable(ds.Tables("vueAccountProjectTaskTimesheet")))
            End If
            If (Not (ds.Tables("AccountProjectTaskTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTaskTimesheetDataTable(ds.Tables("AccountProjectTaskTimesheet")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeProject")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeProjectDataTable(ds.Tables("vueAccountEmployeeProject")))
            End If
            If (Not (ds.Tables("SystemInvoiceBillingType")) Is Nothing) Then
                MyBase.Tables.Add(New SystemInvoiceBillingTypeDataTable(ds.Tables("SystemInvoiceBillingType")))
            End If
            If (Not (ds.Tables("AccountProjectCode")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectCodeDataTable(ds.Tables("AccountProjectCode")))
            End If
            If (Not (ds.Tables("SystemTimeEntryHoursFormat")) Is Nothing) Then
                MyBase.Tables.Add(New SystemTimeEntryHoursFormatDataTable(ds.Tables("SystemTimeEntryHoursFormat")))
            End If
            If (Not (ds.Tables("AccountProjectTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountProjectTimesheetDataTable(ds.Tables("AccountProjectTimesheet")))
            End If
            If (Not (ds.Tables("vueAccountProjectTaskEmployeeForTaskTeam")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountProjectTaskEmployeeForTaskTeamDataTable(ds.Tables("vueAccountProjectTaskEmployeeForTaskTeam")))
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
    
End Class
