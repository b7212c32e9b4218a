Namespace AccountEmployeeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean

        Public Function GetvueAccountEmployeeForReport(ByVal WhereClause As String, Optional ByVal OrderColumnName As String = "") As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = New System.Data.SqlClient.SqlCommand("", Me.Connection)
            Dim sql As String = "Select *,CASE WHEN IsDisabled = 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS EmployeeNameWithCodeWithDisabled from vueAccountEmployee WITH (NOLOCK) " + WhereClause
            If OrderColumnName <> "" Then
                sql += " Order By " & OrderColumnName
            End If
            Me.Adapter.SelectCommand.CommandText = sql
            Dim table As New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(table)
            Return table
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vueAccountEmployee"
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("DepartmentName", "DepartmentName")
            tableMapping.ColumnMappings.Add("Role", "Role")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountLocation", "AccountLocation")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("AccountDepartmentId", "AccountDepartmentId")
            tableMapping.ColumnMappings.Add("AccountLocationId", "AccountLocationId")
            tableMapping.ColumnMappings.Add("BillingType", "BillingType")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("ShowClockStartEnd", "ShowClockStartEnd")
            tableMapping.ColumnMappings.Add("TimeZoneId", "TimeZoneId")
            tableMapping.ColumnMappings.Add("MasterAccountRoleId", "MasterAccountRoleId")
            tableMapping.ColumnMappings.Add("DefaultCurrencyId", "DefaultCurrencyId")
            tableMapping.ColumnMappings.Add("CountryId", "CountryId")
            tableMapping.ColumnMappings.Add("CultureInfoName", "CultureInfoName")
            tableMapping.ColumnMappings.Add("TimeEntryFormat", "TimeEntryFormat")
            tableMapping.ColumnMappings.Add("AllowedAccessFromIP", "AllowedAccessFromIP")
            tableMapping.ColumnMappings.Add("AccountRoleId", "AccountRoleId")
            tableMapping.ColumnMappings.Add("AccountSessionTimeout", "AccountSessionTimeout")
            tableMapping.ColumnMappings.Add("ShowCompletedTasksInTimeSheet", "ShowCompletedTasksInTimeSheet")
            tableMapping.ColumnMappings.Add("CurrencySymbol", "CurrencySymbol")
            tableMapping.ColumnMappings.Add("IsCompanyOwnLogo", "IsCompanyOwnLogo")
            tableMapping.ColumnMappings.Add("AccountExpiryActivation", "AccountExpiryActivation")
            tableMapping.ColumnMappings.Add("LicenseActivation", "LicenseActivation")
            tableMapping.ColumnMappings.Add("EmployeeTypeId", "EmployeeTypeId")
            tableMapping.ColumnMappings.Add("ExternalUserClientId", "ExternalUserClientId")
            tableMapping.ColumnMappings.Add("AccountBillingRateId", "AccountBillingRateId")
            tableMapping.ColumnMappings.Add("ScheduledEmailSendTime", "ScheduledEmailSendTime")
            tableMapping.ColumnMappings.Add("LastScheduledEmailSentTime", "LastScheduledEmailSentTime")
            tableMapping.ColumnMappings.Add("Username", "Username")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("FromEmailAddress", "FromEmailAddress")
            tableMapping.ColumnMappings.Add("FromEmailAddressDisplayName", "FromEmailAddressDisplayName")
            tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("LockSubmittedRecords", "LockSubmittedRecords")
            tableMapping.ColumnMappings.Add("LockApprovedRecords", "LockApprovedRecords")
            tableMapping.ColumnMappings.Add("EmployeeNameWithCode", "EmployeeNameWithCode")
            tableMapping.ColumnMappings.Add("ShowWorkTypeInTimeSheet", "ShowWorkTypeInTimeSheet")
            tableMapping.ColumnMappings.Add("NumberOfBlankRowsInTimeEntry", "NumberOfBlankRowsInTimeEntry")
            tableMapping.ColumnMappings.Add("ShowCostCenterInTimeSheet", "ShowCostCenterInTimeSheet")
            tableMapping.ColumnMappings.Add("WeekStartDay", "WeekStartDay")
            tableMapping.ColumnMappings.Add("AccountBaseCurrencyId", "AccountBaseCurrencyId")
            tableMapping.ColumnMappings.Add("UserInterfaceLanguage", "UserInterfaceLanguage")
            tableMapping.ColumnMappings.Add("DefaultTimeEntryMode", "DefaultTimeEntryMode")
            tableMapping.ColumnMappings.Add("PageSize", "PageSize")
            tableMapping.ColumnMappings.Add("EmployeeTimeZoneId", "EmployeeTimeZoneId")
            tableMapping.ColumnMappings.Add("StatusId", "StatusId")
            tableMapping.ColumnMappings.Add("TerminationDate", "TerminationDate")
            tableMapping.ColumnMappings.Add("JobTitle", "JobTitle")
            tableMapping.ColumnMappings.Add("EmployeePayTypeId", "EmployeePayTypeId")
            tableMapping.ColumnMappings.Add("HiredDate", "HiredDate")
            tableMapping.ColumnMappings.Add("AccountWorkingDayTypeId", "AccountWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("AccountWorkingDayType", "AccountWorkingDayType")
            tableMapping.ColumnMappings.Add("EmployeeWeekStartDay", "EmployeeWeekStartDay")
            tableMapping.ColumnMappings.Add("ShowClientInTimesheet", "ShowClientInTimesheet")
            tableMapping.ColumnMappings.Add("MinimumHoursPerDay", "MinimumHoursPerDay")
            tableMapping.ColumnMappings.Add("MaximumHoursPerDay", "MaximumHoursPerDay")
            tableMapping.ColumnMappings.Add("MinimumHoursPerWeek", "MinimumHoursPerWeek")
            tableMapping.ColumnMappings.Add("MaximumHoursPerWeek", "MaximumHoursPerWeek")
            tableMapping.ColumnMappings.Add("HoursPerDay", "HoursPerDay")
            tableMapping.ColumnMappings.Add("ShowDescriptionInWeekView", "ShowDescriptionInWeekView")
            tableMapping.ColumnMappings.Add("InvoiceNoPrefix", "InvoiceNoPrefix")
            tableMapping.ColumnMappings.Add("ShowAdditionalTaskInformationType", "ShowAdditionalTaskInformationType")
            tableMapping.ColumnMappings.Add("SystemTimesheetPeriodTypeId", "SystemTimesheetPeriodTypeId")
            tableMapping.ColumnMappings.Add("SystemInitialDaysOfThePeriodId", "SystemInitialDaysOfThePeriodId")
            tableMapping.ColumnMappings.Add("InitialDayOfTheMonth", "InitialDayOfTheMonth")
            tableMapping.ColumnMappings.Add("SystemTimesheetPeriodType", "SystemTimesheetPeriodType")
            tableMapping.ColumnMappings.Add("SystemInitialDaysOfThePeriod", "SystemInitialDaysOfThePeriod")
            tableMapping.ColumnMappings.Add("SystemInitialDayOfFirstPeriod", "SystemInitialDayOfFirstPeriod")
            tableMapping.ColumnMappings.Add("SystemInitialDayOfLastPeriod", "SystemInitialDayOfLastPeriod")
            tableMapping.ColumnMappings.Add("TimesheetPrintFooter", "TimesheetPrintFooter")
            tableMapping.ColumnMappings.Add("ExpenseSheetPrintFooter", "ExpenseSheetPrintFooter")
            tableMapping.ColumnMappings.Add("ShowCompletedProjectsInTimeSheet", "ShowCompletedProjectsInTimeSheet")
            tableMapping.ColumnMappings.Add("ShowProjectForTimeOff", "ShowProjectForTimeOff")
            tableMapping.ColumnMappings.Add("ShowTimeOffInTimesheet", "ShowTimeOffInTimesheet")
            tableMapping.ColumnMappings.Add("IsDeleted", "IsDeleted")
            tableMapping.ColumnMappings.Add("EmployeeNameWithCodeWithDisabled", "EmployeeNameWithCodeWithDisabled")
            tableMapping.ColumnMappings.Add("PasswordChangedDate", "PasswordChangedDate")
            tableMapping.ColumnMappings.Add("IsForcePasswordChange", "IsForcePasswordChange")
            tableMapping.ColumnMappings.Add("PasswordExpiryPeriod", "PasswordExpiryPeriod")
            tableMapping.ColumnMappings.Add("ShowAllInTimesheetReadOnly", "ShowAllInTimesheetReadOnly")
            tableMapping.ColumnMappings.Add("ShowTaskInExpenseSheet", "ShowTaskInExpenseSheet")
            tableMapping.ColumnMappings.Add("InvoiceBillingTypeId", "InvoiceBillingTypeId")
            tableMapping.ColumnMappings.Add("ShowBillingRateInInvoiceReport", "ShowBillingRateInInvoiceReport")
            tableMapping.ColumnMappings.Add("InvoiceBillingType", "InvoiceBillingType")
            tableMapping.ColumnMappings.Add("InvoiceFooter", "InvoiceFooter")
            tableMapping.ColumnMappings.Add("TimesheetOverduePeriods", "TimesheetOverduePeriods")
            tableMapping.ColumnMappings.Add("TimesheetOverdueAfterDays", "TimesheetOverdueAfterDays")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("ShowProjectNameInInvoiceReport", "ShowProjectNameInInvoiceReport")
            tableMapping.ColumnMappings.Add("ProjectCodePrefix", "ProjectCodePrefix")
            tableMapping.ColumnMappings.Add("AutoGenerateProjectCode", "AutoGenerateProjectCode")
            tableMapping.ColumnMappings.Add("TimeEntryHoursFormatId", "TimeEntryHoursFormatId")
            tableMapping.ColumnMappings.Add("ShowPercentageInTimesheet", "ShowPercentageInTimesheet")
            tableMapping.ColumnMappings.Add("EnablePasswordComplexity", "EnablePasswordComplexity")
            tableMapping.ColumnMappings.Add("ShowClientDepartmentInProject", "ShowClientDepartmentInProject")
            tableMapping.ColumnMappings.Add("ShowEntryDateInInvoiceReport", "ShowEntryDateInInvoiceReport")
            tableMapping.ColumnMappings.Add("TimesheetSort", "TimesheetSort")
            tableMapping.ColumnMappings.Add("ShowCostCenterInTimesheetBy", "ShowCostCenterInTimesheetBy")
            tableMapping.ColumnMappings.Add("ShowCopyTimesheetButton", "ShowCopyTimesheetButton")
            tableMapping.ColumnMappings.Add("ShowCopyActivitiesButtonInTimesheet", "ShowCopyActivitiesButtonInTimesheet")
            tableMapping.ColumnMappings.Add("ShowProjectNameInTask", "ShowProjectNameInTask")
            tableMapping.ColumnMappings.Add("ShowClientNameInTask", "ShowClientNameInTask")
            tableMapping.ColumnMappings.Add("IsShowElectronicSign", "IsShowElectronicSign")
            tableMapping.ColumnMappings.Add("MinimumPercentagePerDay", "MinimumPercentagePerDay")
            tableMapping.ColumnMappings.Add("MaximumPercentagePerDay", "MaximumPercentagePerDay")
            tableMapping.ColumnMappings.Add("MinimumPercentagePerWeek", "MinimumPercentagePerWeek")
            tableMapping.ColumnMappings.Add("MaximumPercentagePerWeek", "MaximumPercentagePerWeek")
            tableMapping.ColumnMappings.Add("ShowCompletedProjectInProjectGrid", "ShowCompletedProjectInProjectGrid")
            tableMapping.ColumnMappings.Add("ShowEmployeeNameInInvoiceReport", "ShowEmployeeNameInInvoiceReport")
            tableMapping.ColumnMappings.Add("CalculateTaskPercentageAutomatically", "CalculateTaskPercentageAutomatically")
            tableMapping.ColumnMappings.Add("LockAllPreviousTimesheets", "LockAllPreviousTimesheets")
            tableMapping.ColumnMappings.Add("LockAllFutureTimesheets", "LockAllFutureTimesheets")
            tableMapping.ColumnMappings.Add("LockPreviousTimesheetPeriods", "LockPreviousTimesheetPeriods")
            tableMapping.ColumnMappings.Add("LockFutureTimsheetPeriods", "LockFutureTimsheetPeriods")
            tableMapping.ColumnMappings.Add("LockPreviousNextMonthTimesheetOn", "LockPreviousNextMonthTimesheetOn")
            tableMapping.ColumnMappings.Add("EnableBalanceValidationForTimeOff", "EnableBalanceValidationForTimeOff")
            tableMapping.ColumnMappings.Add("IncludeCurrentYearInProjectCode", "IncludeCurrentYearInProjectCode")
            tableMapping.ColumnMappings.Add("IsLock", "IsLock")
            tableMapping.ColumnMappings.Add("ShowAdditionalProjectInformationType", "ShowAdditionalProjectInformationType")
            tableMapping.ColumnMappings.Add("EnableOfflineTimesheet", "EnableOfflineTimesheet")
            tableMapping.ColumnMappings.Add("LockAllPeriodExceptPrevious", "LockAllPeriodExceptPrevious1")
            tableMapping.ColumnMappings.Add("LockAllPeriodExceptNext", "LockAllPeriodExceptNext1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(20) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeId, FirstName, LastName, EMailAddress, DepartmentName, R"& _ 
                "ole, AccountId, AccountLocation, Password, AccountDepartmentId, AccountLocationI"& _ 
                "d, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingType, EmployeeName, ShowClockStartEnd, TimeZoneId, MasterAccountRoleId, DefaultCurrencyId, Count"& _ 
                "ryId, CultureInfoName, TimeEntryFormat, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AllowedAccessFromIP, AccountRoleId, AccountSessionTimeout, ShowCompletedTasksInTi"& _ 
                "meSheet, CurrencySymbol, IsCompanyOwnLogo, AccountExpiryActivation, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LicenseActivation, EmployeeTypeId, ExternalUserClientId, AccountBillingRateId, S"& _ 
                "cheduledEmailSendTime, LastScheduledEmailSentTime, Username, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      FromEmailAddress, FromEmailAddressDisplayName, EmployeeCode, Version, LockSubmit"& _ 
                "tedRecords, LockApprovedRecords, EmployeeNameWithCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowWorkTypeInTimeSheet, NumberOfBlankRowsInTimeEntry, ShowCostCenterInTimeSheet"& _ 
                ", WeekStartDay, AccountBaseCurrencyId, UserInterfaceLanguage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      DefaultTimeEntryMode, PageSize, EmployeeTimeZoneId, StatusId, TerminationDate, J"& _ 
                "obTitle, EmployeePayTypeId, HiredDate, AccountWorkingDayTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountWorkingDayType, EmployeeWeekStartDay, ShowClientInTimesheet, MinimumHours"& _ 
                "PerDay, MaximumHoursPerDay, MinimumHoursPerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      MaximumHoursPerWeek, HoursPerDay, ShowDescriptionInWeekView, InvoiceNoPrefix, Sho"& _ 
                "wAdditionalTaskInformationType, SystemTimesheetPeriodTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemInitialDaysOfThePeriodId, InitialDayOfTheMonth, SystemTimesheetPeriodType,"& _ 
                " SystemInitialDaysOfThePeriod, SystemInitialDayOfFirstPeriod, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemInitialDayOfLastPeriod, TimesheetPrintFooter, ExpenseSheetPrintFooter, Sho"& _ 
                "wCompletedProjectsInTimeSheet, ShowProjectForTimeOff, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowTimeOffInTimesheet, IsDeleted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CASE WHEN IsDisabled = 1 THEN EmployeeNameWithCode + ' "& _ 
                "(Disabled)' ELSE EmployeeNameWithCode END AS EmployeeNameWithCodeWithDisabled, "& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PasswordChangedDate, IsForcePasswordChange, PasswordExpiryPeriod, ShowAllInTimesh"& _ 
                "eetReadOnly, ShowTaskInExpenseSheet, InvoiceBillingTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowBillingRateInInvoiceReport, InvoiceBillingType, InvoiceFooter, TimesheetOverd"& _ 
                "uePeriods, TimesheetOverdueAfterDays, CreatedOn, CreatedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ModifiedOn, ModifiedByEmployeeId, ShowProjectNameInInvoiceReport, ProjectCodePref"& _ 
                "ix, AutoGenerateProjectCode, TimeEntryHoursFormatId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowPercentageInTimesheet, EnablePasswordComplexity, ShowClientDepartmentInProjec"& _ 
                "t, ShowEntryDateInInvoiceReport, TimesheetSort, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowCostCenterInTimesheetBy, ShowCopyTimesheetButton, ShowCopyActivitiesButtonInT"& _ 
                "imesheet, ShowProjectNameInTask, ShowClientNameInTask, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsShowElectronicSign, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumP"& _ 
                "ercentagePerWeek, MaximumPercentagePerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowCompletedProjectInProjectGrid, ShowEmployeeNameInInvoiceReport, CalculateTask"& _ 
                "PercentageAutomatically, LockAllPreviousTimesheets, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockAllFutureTimesheets, LockPreviousTimesheetPeriods, LockFutureTimsheetPeriods,"& _ 
                " LockPreviousNextMonthTimesheetOn, EnableBalanceValidationForTimeOff, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IncludeCurrentYearInProjectCode, IsLock, ShowAdditionalProjectInformationType, E"& _ 
                "nableOfflineTimesheet, LockAllPeriodExceptPrevious, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockAllPeriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployee"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (IsDisabled <> 1) AND (AccountEmployeeId IN (SELECT"& _ 
                " AccountEmployeeId FROM vueAccountProjectEmployeFullJoin WHERE (ProjectManagerEmp"& _ 
                "loyeeId = @AccountEmployeeId))) OR (AccountEmployeeId IN (SELECT AccountEmployeeI"& _ 
                "d FROM AccountProjectEmployee WHERE (AccountProjectId IN (SELECT AccountProjectId"& _ 
                " FROM AccountProjectEmployee AS AccountProjectEmployee_1 WHERE (AccountEmployeeId"& _ 
                " = @AccountEmployeeId)))))"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (IsDisabled <> 1) AND (AccountEmployeeId IN (SELECT"& _ 
                " AccountEmployeeId FROM vueAccountProjectEmployeFullJoin WHERE (LeaderEmployeeId "& _ 
                "= @AccountEmployeeId))) OR (AccountEmployeeId IN (SELECT AccountEmployeeId FROM A"& _ 
                "ccountProjectEmployee WHERE (AccountProjectId IN (SELECT AccountProjectId FROM Ac"& _ 
                "countProjectEmployee AS AccountProjectEmployee_1 WHERE (AccountEmployeeId = @Acco"& _ 
                "untEmployeeId)))))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WITH (NOLOCK) WHERE (AccountEmployeeId = @AccountEmployee"& _ 
                "Id) AND (IsDisabled <> 1)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND (IsDisabled <> 1) AND "& _ 
                "(IsDeleted <> 1) OR (AccountId = @AccountId) ORDER BY EmployeeName"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND (Role = @Role) AND (Is"& _ 
                "Deleted <> 1 OR IsDeleted IS NULL) AND (IsDisabled <> 1 OR IsDisabled IS NULL)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Role", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Role", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND (IsDeleted <> 1) ORDER"& _ 
                " BY EmployeeName"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountEmployeeId = @CreatedByEmployeeId) OR (Acco"& _ 
                "untEmployeeId IN (SELECT AccountEmployeeId FROM AccountProjectTaskEmployee WHERE "& _ 
                "(AccountProjectTaskId = @AccountProjectTaskId))) AND (AccountEmployeeId IN (SELEC"& _ 
                "T AccountEmployeeId FROM AccountEmployeeProjectPreferences AS AccountEmployeeProj"& _ 
                "ectPreferences_1 WHERE (AccountProjectId = @AccountProjectId) AND (AccountEmploye"& _ 
                "eId = vueAccountEmployee.AccountEmployeeId) AND (SendEMailOfActivityAssignToMe = "& _ 
                "1))) OR (AccountEmployeeId IN (SELECT AccountEmployeeId FROM AccountEmployeeProje"& _ 
                "ctPreferences WHERE (AccountProjectId = @AccountProjectId) AND (AccountEmployeeId"& _ 
                " = vueAccountEmployee.AccountEmployeeId) AND (SendEMailOfAllProjectActivities = 1"& _ 
                ")))"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (Username = @Username) AND (IsDeleted <> 1) AND (Ma"& _ 
                "sterAccountRoleId = 1)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (Username = @Username) AND (Password = @Password) A"& _ 
                "ND (IsDisabled <> 1) AND (IsDeleted <> 1) AND (MasterAccountRoleId = 1)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (EMailAddress = @EmailAddress)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (EMailAddress = @EMailAddress) AND (Password = @Pas"& _ 
                "sword)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (Username = @Username) AND (IsDeleted <> 1)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (EmployeeManagerId = @EmployeeManagerId) AND (Emplo"& _ 
                "yeeTypeId IS NULL OR EmployeeTypeId = 1) AND (IsDisabled <> 1)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeManagerId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeManagerId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND (@AccountLocationId = "& _ 
                "0 OR AccountLocationId = @AccountLocationId) AND (@AccountDepartmentId = 0 OR Acc"& _ 
                "ountDepartmentId = @AccountDepartmentId)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountLocationId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountLocationId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountDepartmentId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountDepartmentId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (EmployeeName = @UserName)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserName", Global.System.Data.SqlDbType.NVarChar, 312, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (Username = @Username) AND (Password = @Password) A"& _ 
                "ND (IsDisabled <> 1) AND (IsDeleted <> 1)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (EMailAddress = @EmailAddress)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND (EmployeeTypeId IS NUL"& _ 
                "L OR EmployeeTypeId = 1) AND (IsDeleted <> 1) AND (IsLock IS NULL OR IsLock = 0) "& _ 
                "OR (AccountEmployeeId IN (SELECT TOP (3) AccountEmployeeId FROM vueAccountEmploye"& _ 
                "e AS vueAccountEmployee_1 WHERE (IsLock = 1) AND (AccountId = @AccountId)))"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND (EmployeeTypeId IS NUL"& _ 
                "L OR EmployeeTypeId = 1) AND (IsDeleted <> 1) AND (IsDisabled <> 1)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT AccountBaseCurrencyId, AccountBillingRateId, AccountDepartmentId, AccountE"& _ 
                "mployeeId, AccountExpiryActivation, AccountId, AccountLocation, AccountLocationId"& _ 
                ", AccountRoleId, AccountSessionTimeout, AccountWorkingDayType, AccountWorkingDayT"& _ 
                "ypeId, AllowedAccessFromIP, AutoGenerateProjectCode, BillingType, CalculateTaskP"& _ 
                "ercentageAutomatically, CountryId, CreatedByEmployeeId, CreatedOn, CultureInfoNam"& _ 
                "e, CurrencySymbol, DefaultCurrencyId, DefaultTimeEntryMode, DepartmentName, EMail"& _ 
                "Address, EmployeeCode, EmployeeName, EmployeeNameWithCode, CASE WHEN IsDisabled ="& _ 
                " 1 THEN EmployeeNameWithCode + ' (Disabled)' ELSE EmployeeNameWithCode END AS Emp"& _ 
                "loyeeNameWithCodeWithDisabled, EmployeePayTypeId, EmployeeTimeZoneId, EmployeeTyp"& _ 
                "eId, EmployeeWeekStartDay, EnableBalanceValidationForTimeOff, EnableOfflineTimesh"& _ 
                "eet, EnablePasswordComplexity, ExpenseSheetPrintFooter, ExternalUserClientId, Fir"& _ 
                "stName, FromEmailAddress, FromEmailAddressDisplayName, HiredDate, HoursPerDay, In"& _ 
                "cludeCurrentYearInProjectCode, InitialDayOfTheMonth, InvoiceBillingType, InvoiceB"& _ 
                "illingTypeId, InvoiceFooter, InvoiceNoPrefix, IsCompanyOwnLogo, IsDeleted, IsDisa"& _ 
                "bled, IsForcePasswordChange, IsLock, IsShowElectronicSign, JobTitle, LastName, La"& _ 
                "stScheduledEmailSentTime, LicenseActivation, LockAllFutureTimesheets, LockAllPeri"& _ 
                "odExceptNext, LockAllPeriodExceptPrevious, LockAllPreviousTimesheets, LockApprove"& _ 
                "dRecords, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPrevio"& _ 
                "usTimesheetPeriods, LockSubmittedRecords, MasterAccountRoleId, MaximumHoursPerDay"& _ 
                ", MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, Minimum"& _ 
                "HoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWe"& _ 
                "ek, ModifiedByEmployeeId, ModifiedOn, NumberOfBlankRowsInTimeEntry, PageSize, Pas"& _ 
                "sword, PasswordChangedDate, PasswordExpiryPeriod, ProjectCodePrefix, Role, Schedu"& _ 
                "ledEmailSendTime, ShowAdditionalProjectInformationType, ShowAdditionalTaskInformat"& _ 
                "ionType, ShowAllInTimesheetReadOnly, ShowBillingRateInInvoiceReport, ShowClientDe"& _ 
                "partmentInProject, ShowClientInTimesheet, ShowClientNameInTask, ShowClockStartEnd"& _ 
                ", ShowCompletedProjectInProjectGrid, ShowCompletedProjectsInTimeSheet, ShowComplet"& _ 
                "edTasksInTimeSheet, ShowCopyActivitiesButtonInTimesheet, ShowCopyTimesheetButton,"& _ 
                " ShowCostCenterInTimeSheet, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekVie"& _ 
                "w, ShowEmployeeNameInInvoiceReport, ShowEntryDateInInvoiceReport, ShowPercentageI"& _ 
                "nTimesheet, ShowProjectForTimeOff, ShowProjectNameInInvoiceReport, ShowProjectNam"& _ 
                "eInTask, ShowTaskInExpenseSheet, ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet,"& _ 
                " StatusId, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemIni"& _ 
                "tialDaysOfThePeriod, SystemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, S"& _ 
                "ystemTimesheetPeriodTypeId, TerminationDate, TimeEntryFormat, TimeEntryHoursForma"& _ 
                "tId, TimeZoneId, TimesheetOverdueAfterDays, TimesheetOverduePeriods, TimesheetPri"& _ 
                "ntFooter, TimesheetSort, UserInterfaceLanguage, Username, Version, WeekStartDay "& _ 
                "FROM vueAccountEmployee WHERE (EmployeeTypeId = 2) AND (AccountId = @AccountId)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployee.vueAccountEmployeeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountEmployeeByProjectManagerEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountEmployeesByLeaderEmployeeId(ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (AccountEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandRole(ByVal AccountId As Integer, ByVal Role As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (Role Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Role")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Role,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdWithDisabled(ByVal AccountId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountProjectTaskId(ByVal CreatedByEmployeeId As Integer, ByVal AccountProjectTaskId As Long, ByVal AccountProjectId As Global.System.Nullable(Of Integer)) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectTaskId,Long)
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAdminEmployeeLogin(ByVal Username As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (Username Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Username,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAdminUsernameAndPassword(ByVal Username As String, ByVal Password As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (Username Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Username,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Password,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmailAddress(ByVal EmailAddress As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (EmailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EmailAddress,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEMailAndPassword(ByVal EMailAddress As String, ByVal Password As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMailAddress,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Password,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmployeeLogin(ByVal Username As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (Username Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Username,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmployeeManagerId(ByVal EmployeeManagerId As Global.System.Nullable(Of Integer)) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (EmployeeManagerId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EmployeeManagerId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLocationAndDepartment(ByVal AccountId As Integer, ByVal AccountLocationId As Global.System.Nullable(Of Integer), ByVal AccountDepartmentId As Global.System.Nullable(Of Integer)) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (AccountLocationId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountLocationId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AccountDepartmentId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountDepartmentId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUserName(ByVal UserName As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (UserName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserName,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUsernameAndPassword(ByVal Username As String, ByVal Password As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (Username Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Username,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Password,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetEmployeeIdByEmailAddress(ByVal EmailAddress As String) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (EmailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EmailAddress,String)
            End If
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetEmployeesByAccountId(ByVal AccountId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetEmployeesByAccountIdForLicense(ByVal AccountId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetEmployeesForExternalUsers(ByVal AccountId As Integer) As AccountEmployee.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.vueAccountEmployeeDataTable = New AccountEmployee.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
