Option Strict Off
Option Explicit On

Namespace AccountPreferencesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountPreferencesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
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
            tableMapping.DataSetTable = "AccountPreferences"
            tableMapping.ColumnMappings.Add("AccountPreferencesId", "AccountPreferencesId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("ShowClockStartEnd", "ShowClockStartEnd")
            tableMapping.ColumnMappings.Add("CultureInfoName", "CultureInfoName")
            tableMapping.ColumnMappings.Add("TimeEntryFormat", "TimeEntryFormat")
            tableMapping.ColumnMappings.Add("AccountSessionTimeout", "AccountSessionTimeout")
            tableMapping.ColumnMappings.Add("ShowCompletedTasksInTimeSheet", "ShowCompletedTasksInTimeSheet")
            tableMapping.ColumnMappings.Add("CurrencySymbol", "CurrencySymbol")
            tableMapping.ColumnMappings.Add("IsCompanyOwnLogo", "IsCompanyOwnLogo")
            tableMapping.ColumnMappings.Add("ScheduledEmailSendTime", "ScheduledEmailSendTime")
            tableMapping.ColumnMappings.Add("LastScheduledEmailSentTime", "LastScheduledEmailSentTime")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("FromEmailAddressDisplayName", "FromEmailAddressDisplayName")
            tableMapping.ColumnMappings.Add("FromEmailAddress", "FromEmailAddress")
            tableMapping.ColumnMappings.Add("AccountBaseCurrencyId", "AccountBaseCurrencyId")
            tableMapping.ColumnMappings.Add("AccountReimbursementCurrencyId", "AccountReimbursementCurrencyId")
            tableMapping.ColumnMappings.Add("LockSubmittedRecords", "LockSubmittedRecords")
            tableMapping.ColumnMappings.Add("LockApprovedRecords", "LockApprovedRecords")
            tableMapping.ColumnMappings.Add("ShowWorkTypeInTimeSheet", "ShowWorkTypeInTimeSheet")
            tableMapping.ColumnMappings.Add("NumberOfBlankRowsInTimeEntry", "NumberOfBlankRowsInTimeEntry")
            tableMapping.ColumnMappings.Add("ShowCostCenterInTimeSheet", "ShowCostCenterInTimeSheet")
            tableMapping.ColumnMappings.Add("WeekStartDay", "WeekStartDay")
            tableMapping.ColumnMappings.Add("UserInterfaceLanguage", "UserInterfaceLanguage")
            tableMapping.ColumnMappings.Add("DefaultTimeEntryMode", "DefaultTimeEntryMode")
            tableMapping.ColumnMappings.Add("PageSize", "PageSize")
            tableMapping.ColumnMappings.Add("ShowClientInTimesheet", "ShowClientInTimesheet")
            tableMapping.ColumnMappings.Add("ShowDescriptionInWeekView", "ShowDescriptionInWeekView")
            tableMapping.ColumnMappings.Add("InvoiceNoPrefix", "InvoiceNoPrefix")
            tableMapping.ColumnMappings.Add("ShowAdditionalTaskInformationType", "ShowAdditionalTaskInformationType")
            tableMapping.ColumnMappings.Add("TimesheetPrintFooter", "TimesheetPrintFooter")
            tableMapping.ColumnMappings.Add("ExpenseSheetPrintFooter", "ExpenseSheetPrintFooter")
            tableMapping.ColumnMappings.Add("ShowCompletedProjectsInTimeSheet", "ShowCompletedProjectsInTimeSheet")
            tableMapping.ColumnMappings.Add("ShowProjectForTimeOff", "ShowProjectForTimeOff")
            tableMapping.ColumnMappings.Add("ShowTimeOffInTimesheet", "ShowTimeOffInTimesheet")
            tableMapping.ColumnMappings.Add("PasswordExpiryPeriod", "PasswordExpiryPeriod")
            tableMapping.ColumnMappings.Add("ShowAllInTimesheetReadOnly", "ShowAllInTimesheetReadOnly")
            tableMapping.ColumnMappings.Add("ShowTaskInExpenseSheet", "ShowTaskInExpenseSheet")
            tableMapping.ColumnMappings.Add("InvoiceBillingTypeId", "InvoiceBillingTypeId")
            tableMapping.ColumnMappings.Add("ShowBillingRateInInvoiceReport", "ShowBillingRateInInvoiceReport")
            tableMapping.ColumnMappings.Add("InvoiceFooter", "InvoiceFooter")
            tableMapping.ColumnMappings.Add("TimesheetOverduePeriods", "TimesheetOverduePeriods")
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
            tableMapping.ColumnMappings.Add("ShowCompletedProjectInProjectGrid", "ShowCompletedProjectInProjectGrid")
            tableMapping.ColumnMappings.Add("ShowEmployeeNameInInvoiceReport", "ShowEmployeeNameInInvoiceReport")
            tableMapping.ColumnMappings.Add("CalculateTaskPercentageAutomatically", "CalculateTaskPercentageAutomatically")
            tableMapping.ColumnMappings.Add("IncludeCurrentYearInProjectCode", "IncludeCurrentYearInProjectCode")
            tableMapping.ColumnMappings.Add("ShowAdditionalProjectInformationType", "ShowAdditionalProjectInformationType")
            tableMapping.ColumnMappings.Add("EnableOfflineTimesheet", "EnableOfflineTimesheet")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountPreferences] WHERE (([AccountPreferencesId] = @Original_Accoun"& _ 
                "tPreferencesId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountPreferencesId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPreferencesId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountPreferences] ([AccountId], [ShowClockStartEnd], [CultureInfoN"& _ 
                "ame], [TimeEntryFormat], [AccountSessionTimeout], [ShowCompletedTasksInTimeSheet"& _ 
                "], [CurrencySymbol], [IsCompanyOwnLogo], [ScheduledEmailSendTime], [LastSchedule"& _ 
                "dEmailSentTime], [Version], [FromEmailAddressDisplayName], [FromEmailAddress], ["& _ 
                "AccountBaseCurrencyId], [AccountReimbursementCurrencyId], [LockSubmittedRecords]"& _ 
                ", [LockApprovedRecords], [ShowWorkTypeInTimeSheet], [NumberOfBlankRowsInTimeEntr"& _ 
                "y], [ShowCostCenterInTimeSheet], [WeekStartDay], [UserInterfaceLanguage], [Defau"& _ 
                "ltTimeEntryMode], [PageSize], [ShowClientInTimesheet], [ShowDescriptionInWeekVie"& _ 
                "w], [InvoiceNoPrefix], [ShowAdditionalTaskInformationType], [TimesheetPrintFoote"& _ 
                "r], [ExpenseSheetPrintFooter], [ShowCompletedProjectsInTimeSheet], [ShowProjectF"& _ 
                "orTimeOff], [ShowTimeOffInTimesheet], [PasswordExpiryPeriod], [ShowAllInTimeshee"& _ 
                "tReadOnly], [ShowTaskInExpenseSheet], [InvoiceBillingTypeId], [ShowBillingRateIn"& _ 
                "InvoiceReport], [InvoiceFooter], [TimesheetOverduePeriods], [ShowProjectNameInIn"& _ 
                "voiceReport], [ProjectCodePrefix], [AutoGenerateProjectCode], [TimeEntryHoursFor"& _ 
                "matId], [ShowPercentageInTimesheet], [EnablePasswordComplexity], [ShowClientDepar"& _ 
                "tmentInProject], [ShowEntryDateInInvoiceReport], [TimesheetSort], [ShowCostCente"& _ 
                "rInTimesheetBy], [ShowCopyTimesheetButton], [ShowCopyActivitiesButtonInTimesheet]"& _ 
                ", [ShowProjectNameInTask], [ShowClientNameInTask], [IsShowElectronicSign], [ShowC"& _ 
                "ompletedProjectInProjectGrid], [ShowEmployeeNameInInvoiceReport], [CalculateTaskP"& _ 
                "ercentageAutomatically], [IncludeCurrentYearInProjectCode], [ShowAdditionalProje"& _ 
                "ctInformationType], [EnableOfflineTimesheet]) VALUES (@AccountId, @ShowClockStar"& _ 
                "tEnd, @CultureInfoName, @TimeEntryFormat, @AccountSessionTimeout, @ShowCompleted"& _ 
                "TasksInTimeSheet, @CurrencySymbol, @IsCompanyOwnLogo, @ScheduledEmailSendTime, @"& _ 
                "LastScheduledEmailSentTime, @Version, @FromEmailAddressDisplayName, @FromEmailAd"& _ 
                "dress, @AccountBaseCurrencyId, @AccountReimbursementCurrencyId, @LockSubmittedRe"& _ 
                "cords, @LockApprovedRecords, @ShowWorkTypeInTimeSheet, @NumberOfBlankRowsInTimeE"& _ 
                "ntry, @ShowCostCenterInTimeSheet, @WeekStartDay, @UserInterfaceLanguage, @Defaul"& _ 
                "tTimeEntryMode, @PageSize, @ShowClientInTimesheet, @ShowDescriptionInWeekView, @I"& _ 
                "nvoiceNoPrefix, @ShowAdditionalTaskInformationType, @TimesheetPrintFooter, @Expe"& _ 
                "nseSheetPrintFooter, @ShowCompletedProjectsInTimeSheet, @ShowProjectForTimeOff, "& _ 
                "@ShowTimeOffInTimesheet, @PasswordExpiryPeriod, @ShowAllInTimesheetReadOnly, @Sho"& _ 
                "wTaskInExpenseSheet, @InvoiceBillingTypeId, @ShowBillingRateInInvoiceReport, @Inv"& _ 
                "oiceFooter, @TimesheetOverduePeriods, @ShowProjectNameInInvoiceReport, @ProjectCo"& _ 
                "dePrefix, @AutoGenerateProjectCode, @TimeEntryHoursFormatId, @ShowPercentageInTim"& _ 
                "esheet, @EnablePasswordComplexity, @ShowClientDepartmentInProject, @ShowEntryDate"& _ 
                "InInvoiceReport, @TimesheetSort, @ShowCostCenterInTimesheetBy, @ShowCopyTimesheet"& _ 
                "Button, @ShowCopyActivitiesButtonInTimesheet, @ShowProjectNameInTask, @ShowClient"& _ 
                "NameInTask, @IsShowElectronicSign, @ShowCompletedProjectInProjectGrid, @ShowEmplo"& _ 
                "yeeNameInInvoiceReport, @CalculateTaskPercentageAutomatically, @IncludeCurrentYe"& _ 
                "arInProjectCode, @ShowAdditionalProjectInformationType, @EnableOfflineTimesheet)"& _ 
                ""
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClockStartEnd", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClockStartEnd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CultureInfoName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CultureInfoName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryFormat", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryFormat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountSessionTimeout", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountSessionTimeout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCompletedTasksInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCompletedTasksInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencySymbol", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencySymbol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCompanyOwnLogo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCompanyOwnLogo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ScheduledEmailSendTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScheduledEmailSendTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastScheduledEmailSentTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastScheduledEmailSentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromEmailAddressDisplayName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FromEmailAddressDisplayName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromEmailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FromEmailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBaseCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBaseCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountReimbursementCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountReimbursementCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockSubmittedRecords", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockSubmittedRecords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockApprovedRecords", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockApprovedRecords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowWorkTypeInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowWorkTypeInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumberOfBlankRowsInTimeEntry", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfBlankRowsInTimeEntry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCostCenterInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCostCenterInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeekStartDay", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeekStartDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserInterfaceLanguage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultTimeEntryMode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultTimeEntryMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PageSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClientInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClientInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowDescriptionInWeekView", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowDescriptionInWeekView", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNoPrefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNoPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowAdditionalTaskInformationType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowAdditionalTaskInformationType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetPrintFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetPrintFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpenseSheetPrintFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpenseSheetPrintFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCompletedProjectsInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCompletedProjectsInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowProjectForTimeOff", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowProjectForTimeOff", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowTimeOffInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowTimeOffInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordExpiryPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordExpiryPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowAllInTimesheetReadOnly", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowAllInTimesheetReadOnly", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowTaskInExpenseSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowTaskInExpenseSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceBillingTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceBillingTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowBillingRateInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowBillingRateInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetOverduePeriods", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetOverduePeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowProjectNameInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowProjectNameInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCodePrefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoGenerateProjectCode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoGenerateProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryHoursFormatId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryHoursFormatId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowPercentageInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowPercentageInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnablePasswordComplexity", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnablePasswordComplexity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClientDepartmentInProject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClientDepartmentInProject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowEntryDateInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowEntryDateInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetSort", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetSort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCostCenterInTimesheetBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCostCenterInTimesheetBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCopyTimesheetButton", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCopyTimesheetButton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCopyActivitiesButtonInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCopyActivitiesButtonInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowProjectNameInTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowProjectNameInTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClientNameInTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClientNameInTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsShowElectronicSign", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsShowElectronicSign", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCompletedProjectInProjectGrid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCompletedProjectInProjectGrid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowEmployeeNameInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowEmployeeNameInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalculateTaskPercentageAutomatically", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalculateTaskPercentageAutomatically", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeCurrentYearInProjectCode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCurrentYearInProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowAdditionalProjectInformationType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowAdditionalProjectInformationType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableOfflineTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableOfflineTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountPreferences] SET [AccountId] = @AccountId, [ShowClockStartEnd] = @"& _ 
                "ShowClockStartEnd, [CultureInfoName] = @CultureInfoName, [TimeEntryFormat] = @Tim"& _ 
                "eEntryFormat, [AccountSessionTimeout] = @AccountSessionTimeout, [ShowCompletedTa"& _ 
                "sksInTimeSheet] = @ShowCompletedTasksInTimeSheet, [CurrencySymbol] = @CurrencySy"& _ 
                "mbol, [IsCompanyOwnLogo] = @IsCompanyOwnLogo, [ScheduledEmailSendTime] = @Schedul"& _ 
                "edEmailSendTime, [LastScheduledEmailSentTime] = @LastScheduledEmailSentTime, [Ver"& _ 
                "sion] = @Version, [FromEmailAddressDisplayName] = @FromEmailAddressDisplayName, ["& _ 
                "FromEmailAddress] = @FromEmailAddress, [AccountBaseCurrencyId] = @AccountBaseCurr"& _ 
                "encyId, [AccountReimbursementCurrencyId] = @AccountReimbursementCurrencyId, [Lock"& _ 
                "SubmittedRecords] = @LockSubmittedRecords, [LockApprovedRecords] = @LockApproved"& _ 
                "Records, [ShowWorkTypeInTimeSheet] = @ShowWorkTypeInTimeSheet, [NumberOfBlankRows"& _ 
                "InTimeEntry] = @NumberOfBlankRowsInTimeEntry, [ShowCostCenterInTimeSheet] = @Show"& _ 
                "CostCenterInTimeSheet, [WeekStartDay] = @WeekStartDay, [UserInterfaceLanguage] = "& _ 
                "@UserInterfaceLanguage, [DefaultTimeEntryMode] = @DefaultTimeEntryMode, [PageSize"& _ 
                "] = @PageSize, [ShowClientInTimesheet] = @ShowClientInTimesheet, [ShowDescription"& _ 
                "InWeekView] = @ShowDescriptionInWeekView, [InvoiceNoPrefix] = @InvoiceNoPrefix, ["& _ 
                "ShowAdditionalTaskInformationType] = @ShowAdditionalTaskInformationType, [Timesh"& _ 
                "eetPrintFooter] = @TimesheetPrintFooter, [ExpenseSheetPrintFooter] = @ExpenseShee"& _ 
                "tPrintFooter, [ShowCompletedProjectsInTimeSheet] = @ShowCompletedProjectsInTimeSh"& _ 
                "eet, [ShowProjectForTimeOff] = @ShowProjectForTimeOff, [ShowTimeOffInTimesheet] ="& _ 
                " @ShowTimeOffInTimesheet, [PasswordExpiryPeriod] = @PasswordExpiryPeriod, [ShowAl"& _ 
                "lInTimesheetReadOnly] = @ShowAllInTimesheetReadOnly, [ShowTaskInExpenseSheet] = @"& _ 
                "ShowTaskInExpenseSheet, [InvoiceBillingTypeId] = @InvoiceBillingTypeId, [ShowBill"& _ 
                "ingRateInInvoiceReport] = @ShowBillingRateInInvoiceReport, [InvoiceFooter] = @Inv"& _ 
                "oiceFooter, [TimesheetOverduePeriods] = @TimesheetOverduePeriods, [ShowProjectNam"& _ 
                "eInInvoiceReport] = @ShowProjectNameInInvoiceReport, [ProjectCodePrefix] = @Proje"& _ 
                "ctCodePrefix, [AutoGenerateProjectCode] = @AutoGenerateProjectCode, [TimeEntryHou"& _ 
                "rsFormatId] = @TimeEntryHoursFormatId, [ShowPercentageInTimesheet] = @ShowPercent"& _ 
                "ageInTimesheet, [EnablePasswordComplexity] = @EnablePasswordComplexity, [ShowClie"& _ 
                "ntDepartmentInProject] = @ShowClientDepartmentInProject, [ShowEntryDateInInvoiceR"& _ 
                "eport] = @ShowEntryDateInInvoiceReport, [TimesheetSort] = @TimesheetSort, [ShowCo"& _ 
                "stCenterInTimesheetBy] = @ShowCostCenterInTimesheetBy, [ShowCopyTimesheetButton] "& _ 
                "= @ShowCopyTimesheetButton, [ShowCopyActivitiesButtonInTimesheet] = @ShowCopyActi"& _ 
                "vitiesButtonInTimesheet, [ShowProjectNameInTask] = @ShowProjectNameInTask, [ShowC"& _ 
                "lientNameInTask] = @ShowClientNameInTask, [IsShowElectronicSign] = @IsShowElectro"& _ 
                "nicSign, [ShowCompletedProjectInProjectGrid] = @ShowCompletedProjectInProjectGrid"& _ 
                ", [ShowEmployeeNameInInvoiceReport] = @ShowEmployeeNameInInvoiceReport, [Calculat"& _ 
                "eTaskPercentageAutomatically] = @CalculateTaskPercentageAutomatically, [IncludeCu"& _ 
                "rrentYearInProjectCode] = @IncludeCurrentYearInProjectCode, [ShowAdditionalProjec"& _ 
                "tInformationType] = @ShowAdditionalProjectInformationType, [EnableOfflineTimeshee"& _ 
                "t] = @EnableOfflineTimesheet WHERE (([AccountPreferencesId] = @Original_AccountPr"& _ 
                "eferencesId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClockStartEnd", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClockStartEnd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CultureInfoName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CultureInfoName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryFormat", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryFormat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountSessionTimeout", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountSessionTimeout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCompletedTasksInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCompletedTasksInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencySymbol", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencySymbol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCompanyOwnLogo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCompanyOwnLogo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ScheduledEmailSendTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScheduledEmailSendTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastScheduledEmailSentTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastScheduledEmailSentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromEmailAddressDisplayName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FromEmailAddressDisplayName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromEmailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FromEmailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBaseCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBaseCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountReimbursementCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountReimbursementCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockSubmittedRecords", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockSubmittedRecords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockApprovedRecords", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockApprovedRecords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowWorkTypeInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowWorkTypeInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumberOfBlankRowsInTimeEntry", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfBlankRowsInTimeEntry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCostCenterInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCostCenterInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeekStartDay", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeekStartDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserInterfaceLanguage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultTimeEntryMode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultTimeEntryMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PageSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClientInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClientInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowDescriptionInWeekView", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowDescriptionInWeekView", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNoPrefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNoPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowAdditionalTaskInformationType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowAdditionalTaskInformationType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetPrintFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetPrintFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpenseSheetPrintFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpenseSheetPrintFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCompletedProjectsInTimeSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCompletedProjectsInTimeSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowProjectForTimeOff", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowProjectForTimeOff", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowTimeOffInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowTimeOffInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordExpiryPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordExpiryPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowAllInTimesheetReadOnly", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowAllInTimesheetReadOnly", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowTaskInExpenseSheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowTaskInExpenseSheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceBillingTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceBillingTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowBillingRateInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowBillingRateInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetOverduePeriods", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetOverduePeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowProjectNameInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowProjectNameInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCodePrefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoGenerateProjectCode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoGenerateProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryHoursFormatId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryHoursFormatId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowPercentageInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowPercentageInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnablePasswordComplexity", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnablePasswordComplexity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClientDepartmentInProject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClientDepartmentInProject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowEntryDateInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowEntryDateInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetSort", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetSort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCostCenterInTimesheetBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCostCenterInTimesheetBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCopyTimesheetButton", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCopyTimesheetButton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCopyActivitiesButtonInTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCopyActivitiesButtonInTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowProjectNameInTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowProjectNameInTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowClientNameInTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowClientNameInTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsShowElectronicSign", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsShowElectronicSign", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowCompletedProjectInProjectGrid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowCompletedProjectInProjectGrid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowEmployeeNameInInvoiceReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowEmployeeNameInInvoiceReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalculateTaskPercentageAutomatically", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalculateTaskPercentageAutomatically", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeCurrentYearInProjectCode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCurrentYearInProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowAdditionalProjectInformationType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowAdditionalProjectInformationType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableOfflineTimesheet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableOfflineTimesheet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountPreferencesId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPreferencesId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountPreferencesId, AccountId, ShowClockStartEnd, CultureInfoName, T"& _ 
                "imeEntryFormat, AccountSessionTimeout, ShowCompletedTasksInTimeSheet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CurrencySymbol, IsCompanyOwnLogo, ScheduledEmailSendTime,"& _ 
                " LastScheduledEmailSentTime, Version, FromEmailAddressDisplayName, FromEmailAdd"& _ 
                "ress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountBaseCurrencyId, AccountReimbursementCurre"& _ 
                "ncyId, LockSubmittedRecords, LockApprovedRecords, ShowWorkTypeInTimeSheet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                    NumberOfBlankRowsInTimeEntry, ShowCostCenterInTimeShee"& _ 
                "t, WeekStartDay, UserInterfaceLanguage, DefaultTimeEntryMode, PageSize, ShowClien"& _ 
                "tInTimesheet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowDescriptionInWeekView, InvoiceNoPrefix, ShowA"& _ 
                "dditionalTaskInformationType, TimesheetPrintFooter, ExpenseSheetPrintFooter, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                    ShowCompletedProjectsInTimeSheet, ShowProjectForTimeO"& _ 
                "ff, ShowTimeOffInTimesheet, PasswordExpiryPeriod, ShowAllInTimesheetReadOnly, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                    ShowTaskInExpenseSheet, InvoiceBillingTypeId, ShowBilli"& _ 
                "ngRateInInvoiceReport, InvoiceFooter, TimesheetOverduePeriods, ShowProjectNameInI"& _ 
                "nvoiceReport, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ProjectCodePrefix, AutoGenerateProjectCode, TimeE"& _ 
                "ntryHoursFormatId, ShowPercentageInTimesheet, EnablePasswordComplexity, ShowClie"& _ 
                "ntDepartmentInProject, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowEntryDateInInvoiceReport, TimesheetSort, Show"& _ 
                "CostCenterInTimesheetBy, ShowCopyTimesheetButton, ShowCopyActivitiesButtonInTimes"& _ 
                "heet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowProjectNameInTask, ShowClientNameInTask, IsSho"& _ 
                "wElectronicSign, ShowCompletedProjectInProjectGrid, ShowEmployeeNameInInvoiceRep"& _ 
                "ort, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CalculateTaskPercentageAutomatically, IncludeCurre"& _ 
                "ntYearInProjectCode, ShowAdditionalProjectInformationType, EnableOfflineTimeshee"& _ 
                "t"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountPreferences"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountBaseCurrencyId, AccountId, AccountPreferencesId, AccountReimburs"& _ 
                "ementCurrencyId, AccountSessionTimeout, AutoGenerateProjectCode, CultureInfoName"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CurrencySymbol, DefaultTimeEntryMode, EnablePasswo"& _ 
                "rdComplexity, ExpenseSheetPrintFooter, FromEmailAddress, FromEmailAddressDisplayN"& _ 
                "ame, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      InvoiceBillingTypeId, InvoiceFooter, InvoiceNoPre"& _ 
                "fix, IsCompanyOwnLogo, IsShowElectronicSign, LastScheduledEmailSentTime, LockAppr"& _ 
                "ovedRecords, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockSubmittedRecords, NumberOfBlankRowsInTimeEntr"& _ 
                "y, PageSize, PasswordExpiryPeriod, ProjectCodePrefix, ScheduledEmailSendTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                    ShowAdditionalTaskInformationType, ShowAllInTimeshee"& _ 
                "tReadOnly, ShowBillingRateInInvoiceReport, ShowClientDepartmentInProject, ShowCli"& _ 
                "entInTimesheet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowClientNameInTask, ShowClockStartEnd, ShowCom"& _ 
                "pletedProjectsInTimeSheet, ShowCompletedTasksInTimeSheet, ShowCopyActivitiesButto"& _ 
                "nInTimesheet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowCopyTimesheetButton, ShowCostCenterInTimeShee"& _ 
                "t, ShowCostCenterInTimesheetBy, ShowDescriptionInWeekView, ShowEntryDateInInvoice"& _ 
                "Report, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowPercentageInTimesheet, ShowProjectForTimeOff,"& _ 
                " ShowProjectNameInInvoiceReport, ShowProjectNameInTask, ShowTaskInExpenseSheet, "& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShowTimeOffInTimesheet, ShowWorkTypeInTimeSheet, T"& _ 
                "imeEntryFormat, TimeEntryHoursFormatId, TimesheetOverduePeriods, TimesheetPrintFo"& _ 
                "oter, TimesheetSort, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      UserInterfaceLanguage, Version, WeekStartDay, S"& _ 
                "howCompletedProjectInProjectGrid, ShowEmployeeNameInInvoiceReport, CalculateTaskP"& _ 
                "ercentageAutomatically, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "               IncludeCurrentYearInProjectCode, ShowAdditionalProjectIn"& _ 
                "formationType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Ac"& _ 
                "countPreferences"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Account"& _ 
                "Id = @AccountId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "INSERT INTO AccountPreferences"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (AccountId, Version, AccountBas"& _ 
                "eCurrencyId, AccountReimbursementCurrencyId, UserInterfaceLanguage)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT     @AccountId As Expr1, @Version as Expr2, dbo.AccountCurrency.Ac"& _ 
                "countCurrencyId, dbo.AccountCurrency.AccountCurrencyId, @UserInterfaceLanguage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FR"& _ 
                "OM         dbo.MasterAccountPreferences INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      db"& _ 
                "o.AccountCurrency ON dbo.MasterAccountPreferences.AccountBaseCurrencyId = dbo.Ac"& _ 
                "countCurrency.MasterAccountCurrencyId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where dbo.AccountCurrency.Account"& _ 
                "Id = @AccountId"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE AccountPreferences "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET LastScheduledEmailSentTime = @LastScheduledEmailSentTime"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastScheduledEmailSentTime", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LastScheduledEmailSentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE    AccountPreferences"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Time"& _ 
                "EntryHoursFormatId = '074187eb-81d9-4e06-8e70-db7bc0c53784'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Ac"& _ 
                "countId = @AccountId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE [AccountPreferences] SET [UserInterfaceLanguage] = @UserInterfaceLanguage "& _ 
                " WHERE (([AccountId] = @Original_AccountId))"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "UserInterfaceLanguage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountPreferences.AccountPreferencesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountPreferences.AccountPreferencesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountPreferences.AccountPreferencesDataTable = New AccountPreferences.AccountPreferencesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As AccountPreferences.AccountPreferencesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountPreferences.AccountPreferencesDataTable = New AccountPreferences.AccountPreferencesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountPreferences.AccountPreferencesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountPreferences) As Integer
            Return Me.Adapter.Update(dataSet, "AccountPreferences")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AccountPreferencesId As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountPreferencesId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AccountId As Integer, ByVal ShowClockStartEnd As Boolean, ByVal CultureInfoName As String, ByVal TimeEntryFormat As String, ByVal AccountSessionTimeout As Global.System.Nullable(Of Integer), ByVal ShowCompletedTasksInTimeSheet As Global.System.Nullable(Of Boolean), ByVal CurrencySymbol As String, ByVal IsCompanyOwnLogo As Global.System.Nullable(Of Boolean), ByVal ScheduledEmailSendTime As Global.System.Nullable(Of Date), ByVal LastScheduledEmailSentTime As Global.System.Nullable(Of Date), ByVal Version As String, ByVal FromEmailAddressDisplayName As String, ByVal FromEmailAddress As String, ByVal AccountBaseCurrencyId As Global.System.Nullable(Of Integer), ByVal AccountReimbursementCurrencyId As Global.System.Nullable(Of Integer), ByVal LockSubmittedRecords As Global.System.Nullable(Of Boolean), ByVal LockApprovedRecords As Global.System.Nullable(Of Boolean), ByVal ShowWorkTypeInTimeSheet As Global.System.Nullable(Of Boolean), ByVal NumberOfBlankRowsInTimeEntry As Global.System.Nullable(Of Short), ByVal ShowCostCenterInTimeSheet As Global.System.Nullable(Of Boolean), ByVal WeekStartDay As Global.System.Nullable(Of Byte), ByVal UserInterfaceLanguage As String, ByVal DefaultTimeEntryMode As String, ByVal PageSize As Global.System.Nullable(Of Integer), ByVal ShowClientInTimesheet As Global.System.Nullable(Of Boolean), ByVal ShowDescriptionInWeekView As Global.System.Nullable(Of Boolean), ByVal InvoiceNoPrefix As String, ByVal ShowAdditionalTaskInformationType As Global.System.Nullable(Of Integer), ByVal TimesheetPrintFooter As String, ByVal ExpenseSheetPrintFooter As String, ByVal ShowCompletedProjectsInTimeSheet As Global.System.Nullable(Of Boolean), ByVal ShowProjectForTimeOff As Global.System.Nullable(Of Boolean), ByVal ShowTimeOffInTimesheet As Global.System.Nullable(Of Boolean), ByVal PasswordExpiryPeriod As Global.System.Nullable(Of Integer), ByVal ShowAllInTimesheetReadOnly As Global.System.Nullable(Of Boolean), ByVal ShowTaskInExpenseSheet As Global.System.Nullable(Of Boolean), ByVal InvoiceBillingTypeId As Global.System.Nullable(Of Global.System.Guid), ByVal ShowBillingRateInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal InvoiceFooter As String, ByVal TimesheetOverduePeriods As Global.System.Nullable(Of Short), ByVal ShowProjectNameInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal ProjectCodePrefix As String, ByVal AutoGenerateProjectCode As Global.System.Nullable(Of Boolean), ByVal TimeEntryHoursFormatId As Global.System.Nullable(Of Global.System.Guid), ByVal ShowPercentageInTimesheet As Global.System.Nullable(Of Boolean), ByVal EnablePasswordComplexity As Global.System.Nullable(Of Boolean), ByVal ShowClientDepartmentInProject As Global.System.Nullable(Of Boolean), ByVal ShowEntryDateInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal TimesheetSort As String, ByVal ShowCostCenterInTimesheetBy As String, ByVal ShowCopyTimesheetButton As Global.System.Nullable(Of Boolean), ByVal ShowCopyActivitiesButtonInTimesheet As Global.System.Nullable(Of Boolean), ByVal ShowProjectNameInTask As Global.System.Nullable(Of Boolean), ByVal ShowClientNameInTask As Global.System.Nullable(Of Boolean), ByVal IsShowElectronicSign As Global.System.Nullable(Of Boolean), ByVal ShowCompletedProjectInProjectGrid As Global.System.Nullable(Of Boolean), ByVal ShowEmployeeNameInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal CalculateTaskPercentageAutomatically As Global.System.Nullable(Of Boolean), ByVal IncludeCurrentYearInProjectCode As Global.System.Nullable(Of Boolean), ByVal ShowAdditionalProjectInformationType As Global.System.Nullable(Of Integer), ByVal EnableOfflineTimesheet As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ShowClockStartEnd,Boolean)
            If (CultureInfoName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CultureInfoName,String)
            End If
            If (TimeEntryFormat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TimeEntryFormat,String)
            End If
            If (AccountSessionTimeout.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AccountSessionTimeout.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ShowCompletedTasksInTimeSheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ShowCompletedTasksInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CurrencySymbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CurrencySymbol,String)
            End If
            If (IsCompanyOwnLogo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IsCompanyOwnLogo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ScheduledEmailSendTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ScheduledEmailSendTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (LastScheduledEmailSentTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(LastScheduledEmailSentTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Version Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Version,String)
            End If
            If (FromEmailAddressDisplayName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FromEmailAddressDisplayName,String)
            End If
            If (FromEmailAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FromEmailAddress,String)
            End If
            If (AccountBaseCurrencyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AccountBaseCurrencyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (AccountReimbursementCurrencyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(AccountReimbursementCurrencyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (LockSubmittedRecords.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LockSubmittedRecords.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (LockApprovedRecords.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LockApprovedRecords.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ShowWorkTypeInTimeSheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ShowWorkTypeInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NumberOfBlankRowsInTimeEntry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NumberOfBlankRowsInTimeEntry.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ShowCostCenterInTimeSheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ShowCostCenterInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (WeekStartDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(WeekStartDay.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (UserInterfaceLanguage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(UserInterfaceLanguage,String)
            End If
            If (DefaultTimeEntryMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DefaultTimeEntryMode,String)
            End If
            If (PageSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PageSize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ShowClientInTimesheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ShowClientInTimesheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ShowDescriptionInWeekView.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ShowDescriptionInWeekView.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (InvoiceNoPrefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(InvoiceNoPrefix,String)
            End If
            If (ShowAdditionalTaskInformationType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ShowAdditionalTaskInformationType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TimesheetPrintFooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TimesheetPrintFooter,String)
            End If
            If (ExpenseSheetPrintFooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ExpenseSheetPrintFooter,String)
            End If
            If (ShowCompletedProjectsInTimeSheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ShowCompletedProjectsInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ShowProjectForTimeOff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ShowProjectForTimeOff.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ShowTimeOffInTimesheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ShowTimeOffInTimesheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PasswordExpiryPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PasswordExpiryPeriod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ShowAllInTimesheetReadOnly.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ShowAllInTimesheetReadOnly.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ShowTaskInExpenseSheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ShowTaskInExpenseSheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (InvoiceBillingTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(InvoiceBillingTypeId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ShowBillingRateInInvoiceReport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ShowBillingRateInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (InvoiceFooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(InvoiceFooter,String)
            End If
            If (TimesheetOverduePeriods.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TimesheetOverduePeriods.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ShowProjectNameInInvoiceReport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ShowProjectNameInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ProjectCodePrefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ProjectCodePrefix,String)
            End If
            If (AutoGenerateProjectCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(AutoGenerateProjectCode.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TimeEntryHoursFormatId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TimeEntryHoursFormatId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ShowPercentageInTimesheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ShowPercentageInTimesheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EnablePasswordComplexity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EnablePasswordComplexity.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ShowClientDepartmentInProject.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ShowClientDepartmentInProject.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ShowEntryDateInInvoiceReport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ShowEntryDateInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (TimesheetSort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(TimesheetSort,String)
            End If
            If (ShowCostCenterInTimesheetBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ShowCostCenterInTimesheetBy,String)
            End If
            If (ShowCopyTimesheetButton.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ShowCopyTimesheetButton.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ShowCopyActivitiesButtonInTimesheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ShowCopyActivitiesButtonInTimesheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ShowProjectNameInTask.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ShowProjectNameInTask.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ShowClientNameInTask.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ShowClientNameInTask.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (IsShowElectronicSign.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(IsShowElectronicSign.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ShowCompletedProjectInProjectGrid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ShowCompletedProjectInProjectGrid.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ShowEmployeeNameInInvoiceReport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ShowEmployeeNameInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (CalculateTaskPercentageAutomatically.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CalculateTaskPercentageAutomatically.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (IncludeCurrentYearInProjectCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(IncludeCurrentYearInProjectCode.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ShowAdditionalProjectInformationType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ShowAdditionalProjectInformationType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (EnableOfflineTimesheet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(EnableOfflineTimesheet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AccountId As Integer, ByVal ShowClockStartEnd As Boolean, ByVal CultureInfoName As String, ByVal TimeEntryFormat As String, ByVal AccountSessionTimeout As Global.System.Nullable(Of Integer), ByVal ShowCompletedTasksInTimeSheet As Global.System.Nullable(Of Boolean), ByVal CurrencySymbol As String, ByVal IsCompanyOwnLogo As Global.System.Nullable(Of Boolean), ByVal ScheduledEmailSendTime As Global.System.Nullable(Of Date), ByVal LastScheduledEmailSentTime As Global.System.Nullable(Of Date), ByVal Version As String, ByVal FromEmailAddressDisplayName As String, ByVal FromEmailAddress As String, ByVal AccountBaseCurrencyId As Global.System.Nullable(Of Integer), ByVal AccountReimbursementCurrencyId As Global.System.Nullable(Of Integer), ByVal LockSubmittedRecords As Global.System.Nullable(Of Boolean), ByVal LockApprovedRecords As Global.System.Nullable(Of Boolean), ByVal ShowWorkTypeInTimeSheet As Global.System.Nullable(Of Boolean), ByVal NumberOfBlankRowsInTimeEntry As Global.System.Nullable(Of Short), ByVal ShowCostCenterInTimeSheet As Global.System.Nullable(Of Boolean), ByVal WeekStartDay As Global.System.Nullable(Of Byte), ByVal UserInterfaceLanguage As String, ByVal DefaultTimeEntryMode As String, ByVal PageSize As Global.System.Nullable(Of Integer), ByVal ShowClientInTimesheet As Global.System.Nullable(Of Boolean), ByVal ShowDescriptionInWeekView As Global.System.Nullable(Of Boolean), ByVal InvoiceNoPrefix As String, ByVal ShowAdditionalTaskInformationType As Global.System.Nullable(Of Integer), ByVal TimesheetPrintFooter As String, ByVal ExpenseSheetPrintFooter As String, ByVal ShowCompletedProjectsInTimeSheet As Global.System.Nullable(Of Boolean), ByVal ShowProjectForTimeOff As Global.System.Nullable(Of Boolean), ByVal ShowTimeOffInTimesheet As Global.System.Nullable(Of Boolean), ByVal PasswordExpiryPeriod As Global.System.Nullable(Of Integer), ByVal ShowAllInTimesheetReadOnly As Global.System.Nullable(Of Boolean), ByVal ShowTaskInExpenseSheet As Global.System.Nullable(Of Boolean), ByVal InvoiceBillingTypeId As Global.System.Nullable(Of Global.System.Guid), ByVal ShowBillingRateInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal InvoiceFooter As String, ByVal TimesheetOverduePeriods As Global.System.Nullable(Of Short), ByVal ShowProjectNameInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal ProjectCodePrefix As String, ByVal AutoGenerateProjectCode As Global.System.Nullable(Of Boolean), ByVal TimeEntryHoursFormatId As Global.System.Nullable(Of Global.System.Guid), ByVal ShowPercentageInTimesheet As Global.System.Nullable(Of Boolean), ByVal EnablePasswordComplexity As Global.System.Nullable(Of Boolean), ByVal ShowClientDepartmentInProject As Global.System.Nullable(Of Boolean), ByVal ShowEntryDateInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal TimesheetSort As String, ByVal ShowCostCenterInTimesheetBy As String, ByVal ShowCopyTimesheetButton As Global.System.Nullable(Of Boolean), ByVal ShowCopyActivitiesButtonInTimesheet As Global.System.Nullable(Of Boolean), ByVal ShowProjectNameInTask As Global.System.Nullable(Of Boolean), ByVal ShowClientNameInTask As Global.System.Nullable(Of Boolean), ByVal IsShowElectronicSign As Global.System.Nullable(Of Boolean), ByVal ShowCompletedProjectInProjectGrid As Global.System.Nullable(Of Boolean), ByVal ShowEmployeeNameInInvoiceReport As Global.System.Nullable(Of Boolean), ByVal CalculateTaskPercentageAutomatically As Global.System.Nullable(Of Boolean), ByVal IncludeCurrentYearInProjectCode As Global.System.Nullable(Of Boolean), ByVal ShowAdditionalProjectInformationType As Global.System.Nullable(Of Integer), ByVal EnableOfflineTimesheet As Global.System.Nullable(Of Boolean), ByVal Original_AccountPreferencesId As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ShowClockStartEnd,Boolean)
            If (CultureInfoName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CultureInfoName,String)
            End If
            If (TimeEntryFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TimeEntryFormat,String)
            End If
            If (AccountSessionTimeout.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AccountSessionTimeout.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ShowCompletedTasksInTimeSheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ShowCompletedTasksInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CurrencySymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CurrencySymbol,String)
            End If
            If (IsCompanyOwnLogo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IsCompanyOwnLogo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ScheduledEmailSendTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ScheduledEmailSendTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (LastScheduledEmailSentTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LastScheduledEmailSentTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Version,String)
            End If
            If (FromEmailAddressDisplayName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FromEmailAddressDisplayName,String)
            End If
            If (FromEmailAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(FromEmailAddress,String)
            End If
            If (AccountBaseCurrencyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(AccountBaseCurrencyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (AccountReimbursementCurrencyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AccountReimbursementCurrencyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (LockSubmittedRecords.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(LockSubmittedRecords.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (LockApprovedRecords.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(LockApprovedRecords.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ShowWorkTypeInTimeSheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ShowWorkTypeInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NumberOfBlankRowsInTimeEntry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NumberOfBlankRowsInTimeEntry.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ShowCostCenterInTimeSheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ShowCostCenterInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (WeekStartDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(WeekStartDay.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (UserInterfaceLanguage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(UserInterfaceLanguage,String)
            End If
            If (DefaultTimeEntryMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DefaultTimeEntryMode,String)
            End If
            If (PageSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PageSize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ShowClientInTimesheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ShowClientInTimesheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ShowDescriptionInWeekView.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ShowDescriptionInWeekView.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (InvoiceNoPrefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(InvoiceNoPrefix,String)
            End If
            If (ShowAdditionalTaskInformationType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ShowAdditionalTaskInformationType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TimesheetPrintFooter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TimesheetPrintFooter,String)
            End If
            If (ExpenseSheetPrintFooter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ExpenseSheetPrintFooter,String)
            End If
            If (ShowCompletedProjectsInTimeSheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ShowCompletedProjectsInTimeSheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ShowProjectForTimeOff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ShowProjectForTimeOff.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ShowTimeOffInTimesheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ShowTimeOffInTimesheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PasswordExpiryPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PasswordExpiryPeriod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ShowAllInTimesheetReadOnly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ShowAllInTimesheetReadOnly.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ShowTaskInExpenseSheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ShowTaskInExpenseSheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (InvoiceBillingTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(InvoiceBillingTypeId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ShowBillingRateInInvoiceReport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ShowBillingRateInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (InvoiceFooter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(InvoiceFooter,String)
            End If
            If (TimesheetOverduePeriods.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(TimesheetOverduePeriods.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ShowProjectNameInInvoiceReport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ShowProjectNameInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ProjectCodePrefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ProjectCodePrefix,String)
            End If
            If (AutoGenerateProjectCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(AutoGenerateProjectCode.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TimeEntryHoursFormatId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(TimeEntryHoursFormatId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ShowPercentageInTimesheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ShowPercentageInTimesheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EnablePasswordComplexity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(EnablePasswordComplexity.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ShowClientDepartmentInProject.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ShowClientDepartmentInProject.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ShowEntryDateInInvoiceReport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ShowEntryDateInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (TimesheetSort Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(TimesheetSort,String)
            End If
            If (ShowCostCenterInTimesheetBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ShowCostCenterInTimesheetBy,String)
            End If
            If (ShowCopyTimesheetButton.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ShowCopyTimesheetButton.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ShowCopyActivitiesButtonInTimesheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ShowCopyActivitiesButtonInTimesheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ShowProjectNameInTask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ShowProjectNameInTask.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ShowClientNameInTask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ShowClientNameInTask.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (IsShowElectronicSign.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(IsShowElectronicSign.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ShowCompletedProjectInProjectGrid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ShowCompletedProjectInProjectGrid.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ShowEmployeeNameInInvoiceReport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ShowEmployeeNameInInvoiceReport.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (CalculateTaskPercentageAutomatically.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CalculateTaskPercentageAutomatically.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (IncludeCurrentYearInProjectCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(IncludeCurrentYearInProjectCode.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ShowAdditionalProjectInformationType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ShowAdditionalProjectInformationType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (EnableOfflineTimesheet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(EnableOfflineTimesheet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_AccountPreferencesId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertDefault(ByVal AccountId As Integer, ByVal Version As String, ByVal UserInterfaceLanguage As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(AccountId,Integer)
            If (Version Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Version")
            Else
                command.Parameters(1).Value = CType(Version,String)
            End If
            If (UserInterfaceLanguage Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserInterfaceLanguage")
            Else
                command.Parameters(2).Value = CType(UserInterfaceLanguage,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLastScheduledEmailSentTime(ByVal LastScheduledEmailSentTime As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (LastScheduledEmailSentTime.HasValue = true) Then
                command.Parameters(0).Value = CType(LastScheduledEmailSentTime.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateTimeEntryHoursFormat(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateUserInterfaceLanguageByAccountId(ByVal UserInterfaceLanguage As String, ByVal Original_AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (UserInterfaceLanguage Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(UserInterfaceLanguage,String)
            End If
            command.Parameters(1).Value = CType(Original_AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
