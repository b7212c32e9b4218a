Partial Public Class AccountEmployee
    Inherits Global.System.Data.DataSet

    Partial Public Class vueAccountEmployeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnDepartmentName = New Global.System.Data.DataColumn("DepartmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentName)
            Me.columnRole = New Global.System.Data.DataColumn("Role", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRole)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountLocation = New Global.System.Data.DataColumn("AccountLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountLocation)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnAccountDepartmentId = New Global.System.Data.DataColumn("AccountDepartmentId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDepartmentId)
            Me.columnAccountLocationId = New Global.System.Data.DataColumn("AccountLocationId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountLocationId)
            Me.columnBillingType = New Global.System.Data.DataColumn("BillingType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingType)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnShowClockStartEnd = New Global.System.Data.DataColumn("ShowClockStartEnd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClockStartEnd)
            Me.columnTimeZoneId = New Global.System.Data.DataColumn("TimeZoneId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeZoneId)
            Me.columnMasterAccountRoleId = New Global.System.Data.DataColumn("MasterAccountRoleId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterAccountRoleId)
            Me.columnDefaultCurrencyId = New Global.System.Data.DataColumn("DefaultCurrencyId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCurrencyId)
            Me.columnCountryId = New Global.System.Data.DataColumn("CountryId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryId)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnTimeEntryFormat = New Global.System.Data.DataColumn("TimeEntryFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryFormat)
            Me.columnAllowedAccessFromIP = New Global.System.Data.DataColumn("AllowedAccessFromIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowedAccessFromIP)
            Me.columnAccountRoleId = New Global.System.Data.DataColumn("AccountRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountRoleId)
            Me.columnAccountSessionTimeout = New Global.System.Data.DataColumn("AccountSessionTimeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountSessionTimeout)
            Me.columnShowCompletedTasksInTimeSheet = New Global.System.Data.DataColumn("ShowCompletedTasksInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedTasksInTimeSheet)
            Me.columnCurrencySymbol = New Global.System.Data.DataColumn("CurrencySymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencySymbol)
            Me.columnIsCompanyOwnLogo = New Global.System.Data.DataColumn("IsCompanyOwnLogo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCompanyOwnLogo)
            Me.columnAccountExpiryActivation = New Global.System.Data.DataColumn("AccountExpiryActivation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpiryActivation)
            Me.columnLicenseActivation = New Global.System.Data.DataColumn("LicenseActivation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseActivation)
            Me.columnEmployeeTypeId = New Global.System.Data.DataColumn("EmployeeTypeId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeTypeId)
            Me.columnExternalUserClientId = New Global.System.Data.DataColumn("ExternalUserClientId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalUserClientId)
            Me.columnAccountBillingRateId = New Global.System.Data.DataColumn("AccountBillingRateId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBillingRateId)
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnIsDisabled = New Global.System.Data.DataColumn("IsDisabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisabled)
            Me.columnFromEmailAddress = New Global.System.Data.DataColumn("FromEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAddress)
            Me.columnFromEmailAddressDisplayName = New Global.System.Data.DataColumn("FromEmailAddressDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAddressDisplayName)
            Me.columnEmployeeCode = New Global.System.Data.DataColumn("EmployeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeCode)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnLockSubmittedRecords = New Global.System.Data.DataColumn("LockSubmittedRecords", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockSubmittedRecords)
            Me.columnLockApprovedRecords = New Global.System.Data.DataColumn("LockApprovedRecords", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockApprovedRecords)
            Me.columnEmployeeNameWithCode = New Global.System.Data.DataColumn("EmployeeNameWithCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNameWithCode)
            Me.columnShowWorkTypeInTimeSheet = New Global.System.Data.DataColumn("ShowWorkTypeInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowWorkTypeInTimeSheet)
            Me.columnNumberOfBlankRowsInTimeEntry = New Global.System.Data.DataColumn("NumberOfBlankRowsInTimeEntry", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfBlankRowsInTimeEntry)
            Me.columnShowCostCenterInTimeSheet = New Global.System.Data.DataColumn("ShowCostCenterInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCostCenterInTimeSheet)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnAccountBaseCurrencyId = New Global.System.Data.DataColumn("AccountBaseCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBaseCurrencyId)
            Me.columnUserInterfaceLanguage = New Global.System.Data.DataColumn("UserInterfaceLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserInterfaceLanguage)
            Me.columnDefaultTimeEntryMode = New Global.System.Data.DataColumn("DefaultTimeEntryMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultTimeEntryMode)
            Me.columnPageSize = New Global.System.Data.DataColumn("PageSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageSize)
            Me.columnEmployeeTimeZoneId = New Global.System.Data.DataColumn("EmployeeTimeZoneId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeTimeZoneId)
            Me.columnStatusId = New Global.System.Data.DataColumn("StatusId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusId)
            Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnEmployeePayTypeId = New Global.System.Data.DataColumn("EmployeePayTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeePayTypeId)
            Me.columnHiredDate = New Global.System.Data.DataColumn("HiredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiredDate)
            Me.columnAccountWorkingDayTypeId = New Global.System.Data.DataColumn("AccountWorkingDayTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkingDayTypeId)
            Me.columnAccountWorkingDayType = New Global.System.Data.DataColumn("AccountWorkingDayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkingDayType)
            Me.columnEmployeeWeekStartDay = New Global.System.Data.DataColumn("EmployeeWeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeWeekStartDay)
            Me.columnShowClientInTimesheet = New Global.System.Data.DataColumn("ShowClientInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientInTimesheet)
            Me.columnMinimumHoursPerDay = New Global.System.Data.DataColumn("MinimumHoursPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumHoursPerDay)
            Me.columnMaximumHoursPerDay = New Global.System.Data.DataColumn("MaximumHoursPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumHoursPerDay)
            Me.columnMinimumHoursPerWeek = New Global.System.Data.DataColumn("MinimumHoursPerWeek", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumHoursPerWeek)
            Me.columnMaximumHoursPerWeek = New Global.System.Data.DataColumn("MaximumHoursPerWeek", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumHoursPerWeek)
            Me.columnHoursPerDay = New Global.System.Data.DataColumn("HoursPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursPerDay)
            Me.columnShowDescriptionInWeekView = New Global.System.Data.DataColumn("ShowDescriptionInWeekView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowDescriptionInWeekView)
            Me.columnInvoiceNoPrefix = New Global.System.Data.DataColumn("InvoiceNoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNoPrefix)
            Me.columnShowAdditionalTaskInformationType = New Global.System.Data.DataColumn("ShowAdditionalTaskInformationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAdditionalTaskInformationType)
            Me.columnSystemTimesheetPeriodTypeId = New Global.System.Data.DataColumn("SystemTimesheetPeriodTypeId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodTypeId)
            Me.columnSystemInitialDaysOfThePeriodId = New Global.System.Data.DataColumn("SystemInitialDaysOfThePeriodId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDaysOfThePeriodId)
            Me.columnInitialDayOfTheMonth = New Global.System.Data.DataColumn("InitialDayOfTheMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialDayOfTheMonth)
            Me.columnSystemTimesheetPeriodType = New Global.System.Data.DataColumn("SystemTimesheetPeriodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodType)
            Me.columnSystemInitialDaysOfThePeriod = New Global.System.Data.DataColumn("SystemInitialDaysOfThePeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDaysOfThePeriod)
            Me.columnSystemInitialDayOfFirstPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfFirstPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfFirstPeriod)
            Me.columnSystemInitialDayOfLastPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfLastPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfLastPeriod)
            Me.columnTimesheetPrintFooter = New Global.System.Data.DataColumn("TimesheetPrintFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetPrintFooter)
            Me.columnExpenseSheetPrintFooter = New Global.System.Data.DataColumn("ExpenseSheetPrintFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseSheetPrintFooter)
            Me.columnShowCompletedProjectsInTimeSheet = New Global.System.Data.DataColumn("ShowCompletedProjectsInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedProjectsInTimeSheet)
            Me.columnShowProjectForTimeOff = New Global.System.Data.DataColumn("ShowProjectForTimeOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowProjectForTimeOff)
            Me.columnShowTimeOffInTimesheet = New Global.System.Data.DataColumn("ShowTimeOffInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowTimeOffInTimesheet)
            Me.columnIsDeleted = New Global.System.Data.DataColumn("IsDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeleted)
            Me.columnEmployeeNameWithCodeWithDisabled = New Global.System.Data.DataColumn("EmployeeNameWithCodeWithDisabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNameWithCodeWithDisabled)
            Me.columnPasswordChangedDate = New Global.System.Data.DataColumn("PasswordChangedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordChangedDate)
            Me.columnIsForcePasswordChange = New Global.System.Data.DataColumn("IsForcePasswordChange", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForcePasswordChange)
            Me.columnPasswordExpiryPeriod = New Global.System.Data.DataColumn("PasswordExpiryPeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordExpiryPeriod)
            Me.columnShowAllInTimesheetReadOnly = New Global.System.Data.DataColumn("ShowAllInTimesheetReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAllInTimesheetReadOnly)
            Me.columnShowTaskInExpenseSheet = New Global.System.Data.DataColumn("ShowTaskInExpenseSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowTaskInExpenseSheet)
            Me.columnInvoiceBillingTypeId = New Global.System.Data.DataColumn("InvoiceBillingTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceBillingTypeId)
            Me.columnShowBillingRateInInvoiceReport = New Global.System.Data.DataColumn("ShowBillingRateInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBillingRateInInvoiceReport)
            Me.columnInvoiceBillingType = New Global.System.Data.DataColumn("InvoiceBillingType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceBillingType)
            Me.columnInvoiceFooter = New Global.System.Data.DataColumn("InvoiceFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceFooter)
            Me.columnTimesheetOverduePeriods = New Global.System.Data.DataColumn("TimesheetOverduePeriods", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverduePeriods)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnCreatedByEmployeeId = New Global.System.Data.DataColumn("CreatedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedByEmployeeId)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnModifiedByEmployeeId = New Global.System.Data.DataColumn("ModifiedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnShowProjectNameInInvoiceReport = New Global.System.Data.DataColumn("ShowProjectNameInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowProjectNameInInvoiceReport)
            Me.columnProjectCodePrefix = New Global.System.Data.DataColumn("ProjectCodePrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCodePrefix)
            Me.columnAutoGenerateProjectCode = New Global.System.Data.DataColumn("AutoGenerateProjectCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoGenerateProjectCode)
            Me.columnTimeEntryHoursFormatId = New Global.System.Data.DataColumn("TimeEntryHoursFormatId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryHoursFormatId)
            Me.columnShowPercentageInTimesheet = New Global.System.Data.DataColumn("ShowPercentageInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowPercentageInTimesheet)
            Me.columnEnablePasswordComplexity = New Global.System.Data.DataColumn("EnablePasswordComplexity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePasswordComplexity)
            Me.columnShowClientDepartmentInProject = New Global.System.Data.DataColumn("ShowClientDepartmentInProject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientDepartmentInProject)
            Me.columnShowEntryDateInInvoiceReport = New Global.System.Data.DataColumn("ShowEntryDateInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowEntryDateInInvoiceReport)
            Me.columnTimesheetSort = New Global.System.Data.DataColumn("TimesheetSort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetSort)
            Me.columnShowCostCenterInTimesheetBy = New Global.System.Data.DataColumn("ShowCostCenterInTimesheetBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCostCenterInTimesheetBy)
            Me.columnShowCopyTimesheetButton = New Global.System.Data.DataColumn("ShowCopyTimesheetButton", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCopyTimesheetButton)
            Me.columnShowCopyActivitiesButtonInTimesheet = New Global.System.Data.DataColumn("ShowCopyActivitiesButtonInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCopyActivitiesButtonInTimesheet)
            Me.columnShowProjectNameInTask = New Global.System.Data.DataColumn("ShowProjectNameInTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowProjectNameInTask)
            Me.columnShowClientNameInTask = New Global.System.Data.DataColumn("ShowClientNameInTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientNameInTask)
            Me.columnIsShowElectronicSign = New Global.System.Data.DataColumn("IsShowElectronicSign", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowElectronicSign)
            Me.columnMinimumPercentagePerDay = New Global.System.Data.DataColumn("MinimumPercentagePerDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPercentagePerDay)
            Me.columnMaximumPercentagePerDay = New Global.System.Data.DataColumn("MaximumPercentagePerDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumPercentagePerDay)
            Me.columnMinimumPercentagePerWeek = New Global.System.Data.DataColumn("MinimumPercentagePerWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPercentagePerWeek)
            Me.columnMaximumPercentagePerWeek = New Global.System.Data.DataColumn("MaximumPercentagePerWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumPercentagePerWeek)
            Me.columnShowCompletedProjectInProjectGrid = New Global.System.Data.DataColumn("ShowCompletedProjectInProjectGrid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedProjectInProjectGrid)
            Me.columnShowEmployeeNameInInvoiceReport = New Global.System.Data.DataColumn("ShowEmployeeNameInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowEmployeeNameInInvoiceReport)
            Me.columnCalculateTaskPercentageAutomatically = New Global.System.Data.DataColumn("CalculateTaskPercentageAutomatically", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculateTaskPercentageAutomatically)
            Me.columnLockAllPreviousTimesheets = New Global.System.Data.DataColumn("LockAllPreviousTimesheets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPreviousTimesheets)
            Me.columnLockAllFutureTimesheets = New Global.System.Data.DataColumn("LockAllFutureTimesheets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllFutureTimesheets)
            Me.columnLockPreviousTimesheetPeriods = New Global.System.Data.DataColumn("LockPreviousTimesheetPeriods", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockPreviousTimesheetPeriods)
            Me.columnLockFutureTimsheetPeriods = New Global.System.Data.DataColumn("LockFutureTimsheetPeriods", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockFutureTimsheetPeriods)
            Me.columnLockPreviousNextMonthTimesheetOn = New Global.System.Data.DataColumn("LockPreviousNextMonthTimesheetOn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockPreviousNextMonthTimesheetOn)
            Me.columnEnableBalanceValidationForTimeOff = New Global.System.Data.DataColumn("EnableBalanceValidationForTimeOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableBalanceValidationForTimeOff)
            Me.columnIncludeCurrentYearInProjectCode = New Global.System.Data.DataColumn("IncludeCurrentYearInProjectCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeCurrentYearInProjectCode)
            Me.columnIsLock = New Global.System.Data.DataColumn("IsLock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLock)
            Me.columnShowAdditionalProjectInformationType = New Global.System.Data.DataColumn("ShowAdditionalProjectInformationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAdditionalProjectInformationType)
            Me.columnEnableOfflineTimesheet = New Global.System.Data.DataColumn("EnableOfflineTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOfflineTimesheet)
            Me.columnLockAllPeriodExceptPrevious = New Global.System.Data.DataColumn("LockAllPeriodExceptPrevious", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPeriodExceptPrevious)
            Me.columnLockAllPeriodExceptNext = New Global.System.Data.DataColumn("LockAllPeriodExceptNext", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPeriodExceptNext)
            Me.columnLockAllPeriodExceptPrevious1 = New Global.System.Data.DataColumn("LockAllPeriodExceptPrevious1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPeriodExceptPrevious1)
            Me.columnLockAllPeriodExceptNext1 = New Global.System.Data.DataColumn("LockAllPeriodExceptNext1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPeriodExceptNext1)
            Me.columnAccountEmployeeId.AutoIncrement = True
            Me.columnAccountEmployeeId.AllowDBNull = False
            Me.columnAccountEmployeeId.ReadOnly = True
            Me.columnFirstName.AllowDBNull = False
            Me.columnFirstName.MaxLength = 150
            Me.columnLastName.AllowDBNull = False
            Me.columnLastName.MaxLength = 150
            Me.columnEMailAddress.AllowDBNull = False
            Me.columnEMailAddress.MaxLength = 100
            Me.columnDepartmentName.MaxLength = 400
            Me.columnRole.AllowDBNull = False
            Me.columnRole.MaxLength = 50
            Me.columnAccountId.AllowDBNull = False
            Me.columnAccountLocation.MaxLength = 100
            Me.columnPassword.AllowDBNull = False
            Me.columnPassword.MaxLength = 100
            Me.columnBillingType.MaxLength = 100
            Me.columnEmployeeName.ReadOnly = True
            Me.columnEmployeeName.MaxLength = 302
            Me.columnTimeZoneId.AllowDBNull = False
            Me.columnCountryId.AllowDBNull = False
            Me.columnCultureInfoName.MaxLength = 40
            Me.columnAllowedAccessFromIP.MaxLength = 40
            Me.columnAccountRoleId.AllowDBNull = False
            Me.columnCurrencySymbol.MaxLength = 10
            Me.columnAccountExpiryActivation.MaxLength = 50
            Me.columnLicenseActivation.MaxLength = 200
            Me.columnUsername.MaxLength = 100
            Me.columnFromEmailAddress.MaxLength = 100
            Me.columnFromEmailAddressDisplayName.MaxLength = 100
            Me.columnEmployeeCode.MaxLength = 100
            Me.columnVersion.MaxLength = 50
            Me.columnEmployeeNameWithCode.ReadOnly = True
            Me.columnEmployeeNameWithCode.MaxLength = 204
            Me.columnUserInterfaceLanguage.MaxLength = 40
            Me.columnDefaultTimeEntryMode.MaxLength = 50
            Me.columnJobTitle.MaxLength = 200
            Me.columnAccountWorkingDayType.MaxLength = 500
            Me.columnInvoiceNoPrefix.MaxLength = 10
            Me.columnSystemTimesheetPeriodType.MaxLength = 100
            Me.columnSystemInitialDaysOfThePeriod.MaxLength = 20
            Me.columnTimesheetPrintFooter.MaxLength = 2000
            Me.columnExpenseSheetPrintFooter.MaxLength = 2000
            Me.columnIsDeleted.AllowDBNull = False
            Me.columnEmployeeNameWithCodeWithDisabled.ReadOnly = True
            Me.columnEmployeeNameWithCodeWithDisabled.MaxLength = 415
            Me.columnIsForcePasswordChange.AllowDBNull = False
            Me.columnInvoiceBillingType.MaxLength = 50
            Me.columnInvoiceFooter.MaxLength = 4000
            Me.columnCreatedOn.AllowDBNull = False
            Me.columnCreatedByEmployeeId.AllowDBNull = False
            Me.columnModifiedOn.AllowDBNull = False
            Me.columnModifiedByEmployeeId.AllowDBNull = False
            Me.columnProjectCodePrefix.MaxLength = 10
            Me.columnTimesheetSort.MaxLength = 50
            Me.columnShowCostCenterInTimesheetBy.MaxLength = 50
            Me.columnLockAllPeriodExceptPrevious1.Caption = "LockAllPeriodExceptPrevious"
            Me.columnLockAllPeriodExceptNext1.Caption = "LockAllPeriodExceptNext"
        End Sub

    End Class

End Class
