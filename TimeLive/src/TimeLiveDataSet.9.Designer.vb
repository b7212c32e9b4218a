Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountRow)
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnAccountTypeId As Global.System.Data.DataColumn
        
        Private columnAccountName As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnCountryId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnTelephone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnDefaultCurrencyId As Global.System.Data.DataColumn
        
        Private columnIsDisabled As Global.System.Data.DataColumn
        
        Private columnIsDeleted As Global.System.Data.DataColumn
        
        Private columnStatusId As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnModifiedOn As Global.System.Data.DataColumn
        
        Private columnModifiedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnShowClockStartEnd As Global.System.Data.DataColumn
        
        Private columnAccountPreferencesId As Global.System.Data.DataColumn
        
        Private columnTimeZoneId As Global.System.Data.DataColumn
        
        Private columnLicenseKey As Global.System.Data.DataColumn
        
        Private columnSystemPackageTypeId As Global.System.Data.DataColumn
        
        Private columnTimeEntryFormat As Global.System.Data.DataColumn
        
        Private columnFromEmailAddressDisplayName As Global.System.Data.DataColumn
        
        Private columnFromEmailAddress As Global.System.Data.DataColumn
        
        Private columnMachineId As Global.System.Data.DataColumn
        
        Private columnActivationLicenseKey As Global.System.Data.DataColumn
        
        Private columnActivationMachineKey As Global.System.Data.DataColumn
        
        Private columnActivationType As Global.System.Data.DataColumn
        
        Private columnShowClientInTimesheet As Global.System.Data.DataColumn
        
        Private columnInvoiceBillingTypeId As Global.System.Data.DataColumn
        
        Private columnShowBillingRateInInvoiceReport As Global.System.Data.DataColumn
        
        Private columnInvoiceFooter As Global.System.Data.DataColumn
        
        Private columnShowProjectNameInInvoiceReport As Global.System.Data.DataColumn
        
        Private columnProjectCodePrefix As Global.System.Data.DataColumn
        
        Private columnAutoGenerateProjectCode As Global.System.Data.DataColumn
        
        Private columnTimeEntryHoursFormatId As Global.System.Data.DataColumn
        
        Private columnShowPercentageInTimesheet As Global.System.Data.DataColumn
        
        Private columnEnablePasswordComplexity As Global.System.Data.DataColumn
        
        Private columnShowClientDepartmentInProject As Global.System.Data.DataColumn
        
        Private columnShowEntryDateInInvoiceReport As Global.System.Data.DataColumn
        
        Private columnTimesheetSort As Global.System.Data.DataColumn
        
        Private columnShowCostCenterInTimesheetBy As Global.System.Data.DataColumn
        
        Private columnShowCopyTimesheetButton As Global.System.Data.DataColumn
        
        Private columnShowCopyActivitiesButtonInTimesheet As Global.System.Data.DataColumn
        
        Private columnShowProjectNameInTask As Global.System.Data.DataColumn
        
        Private columnShowClientNameInTask As Global.System.Data.DataColumn
        
        Private columnIsShowElectronicSign As Global.System.Data.DataColumn
        
        Private columnShowCompletedProjectInProjectGrid As Global.System.Data.DataColumn
        
        Private columnShowEmployeeNameInInvoiceReport As Global.System.Data.DataColumn
        
        Private columnCalculateTaskPercentageAutomatically As Global.System.Data.DataColumn
        
        Private columnIsLock As Global.System.Data.DataColumn
        
        Private columnIncludeCurrentYearInProjectCode As Global.System.Data.DataColumn
        
        Private columnShowAdditionalProjectInformationType As Global.System.Data.DataColumn
        
        Private columnEnableOfflineTimesheet As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountRowDeleting As vueAccountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountRowDeleted As vueAccountRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountRow(ByVal row As vueAccountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountRow( _
                    ByVal AccountId As Integer,  _
                    ByVal AccountTypeId As Short,  _
                    ByVal AccountName As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal ZipCode As String,  _
                    ByVal State As String,  _
                    ByVal City As String,  _
                    ByVal CountryId As Short,  _
                    ByVal EMailAddress As String,  _
                    ByVal Telephone As String,  _
                    ByVal Fax As String,  _
                    ByVal DefaultCurrencyId As Short,  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal IsDeleted As Boolean,  _
                    ByVal StatusId As Short,  _
                    ByVal CreatedOn As Date,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ShowClockStartEnd As Boolean,  _
                    ByVal AccountPreferencesId As Integer,  _
                    ByVal TimeZoneId As Byte,  _
                    ByVal LicenseKey As String,  _
                    ByVal SystemPackageTypeId As Byte,  _
                    ByVal TimeEntryFormat As String,  _
                    ByVal FromEmailAddressDisplayName As String,  _
                    ByVal FromEmailAddress As String,  _
                    ByVal MachineId As String,  _
                    ByVal ActivationLicenseKey As String,  _
                    ByVal ActivationMachineKey As String,  _
                    ByVal ActivationType As String,  _
                    ByVal ShowClientInTimesheet As Boolean,  _
                    ByVal InvoiceBillingTypeId As Global.System.Guid,  _
                    ByVal ShowBillingRateInInvoiceReport As Boolean,  _
                    ByVal InvoiceFooter As String,  _
                    ByVal ShowProjectNameInInvoiceReport As Boolean,  _
                    ByVal ProjectCodePrefix As String,  _
                    ByVal AutoGenerateProjectCode As Boolean,  _
                    ByVal TimeEntryHoursFormatId As Global.System.Guid,  _
                    ByVal ShowPercentageInTimesheet As Boolean,  _
                    ByVal EnablePasswordComplexity As Boolean,  _
                    ByVal ShowClientDepartmentInProject As Boolean,  _
                    ByVal ShowEntryDateInInvoiceReport As Boolean,  _
                    ByVal TimesheetSort As String,  _
                    ByVal ShowCostCenterInTimesheetBy As String,  _
                    ByVal ShowCopyTimesheetButton As Boolean,  _
                    ByVal ShowCopyActivitiesButtonInTimesheet As Boolean,  _
                    ByVal ShowProjectNameInTask As Boolean,  _
                    ByVal ShowClientNameInTask As Boolean,  _
                    ByVal IsShowElectronicSign As Boolean,  _
                    ByVal ShowCompletedProjectInProjectGrid As Boolean,  _
                    ByVal ShowEmployeeNameInInvoiceReport As Boolean,  _
                    ByVal CalculateTaskPercentageAutomatically As Boolean,  _
                    ByVal IsLock As Boolean,  _
                    ByVal IncludeCurrentYearInProjectCode As Boolean,  _
                    ByVal ShowAdditionalProjectInformationType As Integer,  _
                    ByVal EnableOfflineTimesheet As Boolean) As vueAccountRow
            Dim rowvueAccountRow As vueAccountRow = CType(Me.NewRow,vueAccountRow)
            Dim columnValuesArray() As Object = New Object() {AccountId, AccountTypeId, AccountName, Address1, Address2, ZipCode, State, City, CountryId, EMailAddress, Telephone, Fax, DefaultCurrencyId, IsDisabled, IsDeleted, StatusId, CreatedOn, ModifiedOn, ModifiedByEmployeeId, ShowClockStartEnd, AccountPreferencesId, TimeZoneId, LicenseKey, SystemPackageTypeId, TimeEntryFormat, FromEmailAddressDisplayName, FromEmailAddress, MachineId, ActivationLicenseKey, ActivationMachineKey, ActivationType, ShowClientInTimesheet, InvoiceBillingTypeId, ShowBillingRateInInvoiceReport, InvoiceFooter, ShowProjectNameInInvoiceReport, ProjectCodePrefix, AutoGenerateProjectCode, TimeEntryHoursFormatId, ShowPercentageInTimesheet, EnablePasswordComplexity, ShowClientDepartmentInProject, ShowEntryDateInInvoiceReport, TimesheetSort, ShowCostCenterInTimesheetBy, ShowCopyTimesheetButton, ShowCopyActivitiesButtonInTimesheet, ShowProjectNameInTask, ShowClientNameInTask, IsShowElectronicSign, ShowCompletedProjectInProjectGrid, ShowEmployeeNameInInvoiceReport, CalculateTaskPercentageAutomatically, IsLock, IncludeCurrentYearInProjectCode, ShowAdditionalProjectInformationType, EnableOfflineTimesheet}
            rowvueAccountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountRow)
            Return rowvueAccountRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountDataTable = CType(MyBase.Clone,vueAccountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountTypeId = MyBase.Columns("AccountTypeId")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnState = MyBase.Columns("State")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountryId = MyBase.Columns("CountryId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnDefaultCurrencyId = MyBase.Columns("DefaultCurrencyId")
            Me.columnIsDisabled = MyBase.Columns("IsDisabled")
            Me.columnIsDeleted = MyBase.Columns("IsDeleted")
            Me.columnStatusId = MyBase.Columns("StatusId")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnShowClockStartEnd = MyBase.Columns("ShowClockStartEnd")
            Me.columnAccountPreferencesId = MyBase.Columns("AccountPreferencesId")
            Me.columnTimeZoneId = MyBase.Columns("TimeZoneId")
            Me.columnLicenseKey = MyBase.Columns("LicenseKey")
            Me.columnSystemPackageTypeId = MyBase.Columns("SystemPackageTypeId")
            Me.columnTimeEntryFormat = MyBase.Columns("TimeEntryFormat")
            Me.columnFromEmailAddressDisplayName = MyBase.Columns("FromEmailAddressDisplayName")
            Me.columnFromEmailAddress = MyBase.Columns("FromEmailAddress")
            Me.columnMachineId = MyBase.Columns("MachineId")
            Me.columnActivationLicenseKey = MyBase.Columns("ActivationLicenseKey")
            Me.columnActivationMachineKey = MyBase.Columns("ActivationMachineKey")
            Me.columnActivationType = MyBase.Columns("ActivationType")
            Me.columnShowClientInTimesheet = MyBase.Columns("ShowClientInTimesheet")
            Me.columnInvoiceBillingTypeId = MyBase.Columns("InvoiceBillingTypeId")
            Me.columnShowBillingRateInInvoiceReport = MyBase.Columns("ShowBillingRateInInvoiceReport")
            Me.columnInvoiceFooter = MyBase.Columns("InvoiceFooter")
            Me.columnShowProjectNameInInvoiceReport = MyBase.Columns("ShowProjectNameInInvoiceReport")
            Me.columnProjectCodePrefix = MyBase.Columns("ProjectCodePrefix")
            Me.columnAutoGenerateProjectCode = MyBase.Columns("AutoGenerateProjectCode")
            Me.columnTimeEntryHoursFormatId = MyBase.Columns("TimeEntryHoursFormatId")
            Me.columnShowPercentageInTimesheet = MyBase.Columns("ShowPercentageInTimesheet")
            Me.columnEnablePasswordComplexity = MyBase.Columns("EnablePasswordComplexity")
            Me.columnShowClientDepartmentInProject = MyBase.Columns("ShowClientDepartmentInProject")
            Me.columnShowEntryDateInInvoiceReport = MyBase.Columns("ShowEntryDateInInvoiceReport")
            Me.columnTimesheetSort = MyBase.Columns("TimesheetSort")
            Me.columnShowCostCenterInTimesheetBy = MyBase.Columns("ShowCostCenterInTimesheetBy")
            Me.columnShowCopyTimesheetButton = MyBase.Columns("ShowCopyTimesheetButton")
            Me.columnShowCopyActivitiesButtonInTimesheet = MyBase.Columns("ShowCopyActivitiesButtonInTimesheet")
            Me.columnShowProjectNameInTask = MyBase.Columns("ShowProjectNameInTask")
            Me.columnShowClientNameInTask = MyBase.Columns("ShowClientNameInTask")
            Me.columnIsShowElectronicSign = MyBase.Columns("IsShowElectronicSign")
            Me.columnShowCompletedProjectInProjectGrid = MyBase.Columns("ShowCompletedProjectInProjectGrid")
            Me.columnShowEmployeeNameInInvoiceReport = MyBase.Columns("ShowEmployeeNameInInvoiceReport")
            Me.columnCalculateTaskPercentageAutomatically = MyBase.Columns("CalculateTaskPercentageAutomatically")
            Me.columnIsLock = MyBase.Columns("IsLock")
            Me.columnIncludeCurrentYearInProjectCode = MyBase.Columns("IncludeCurrentYearInProjectCode")
            Me.columnShowAdditionalProjectInformationType = MyBase.Columns("ShowAdditionalProjectInformationType")
            Me.columnEnableOfflineTimesheet = MyBase.Columns("EnableOfflineTimesheet")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountTypeId = New Global.System.Data.DataColumn("AccountTypeId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTypeId)
            Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCountryId = New Global.System.Data.DataColumn("CountryId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnDefaultCurrencyId = New Global.System.Data.DataColumn("DefaultCurrencyId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCurrencyId)
            Me.columnIsDisabled = New Global.System.Data.DataColumn("IsDisabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisabled)
            Me.columnIsDeleted = New Global.System.Data.DataColumn("IsDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeleted)
            Me.columnStatusId = New Global.System.Data.DataColumn("StatusId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusId)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnModifiedByEmployeeId = New Global.System.Data.DataColumn("ModifiedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnShowClockStartEnd = New Global.System.Data.DataColumn("ShowClockStartEnd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClockStartEnd)
            Me.columnAccountPreferencesId = New Global.System.Data.DataColumn("AccountPreferencesId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountPreferencesId)
            Me.columnTimeZoneId = New Global.System.Data.DataColumn("TimeZoneId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeZoneId)
            Me.columnLicenseKey = New Global.System.Data.DataColumn("LicenseKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseKey)
            Me.columnSystemPackageTypeId = New Global.System.Data.DataColumn("SystemPackageTypeId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemPackageTypeId)
            Me.columnTimeEntryFormat = New Global.System.Data.DataColumn("TimeEntryFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryFormat)
            Me.columnFromEmailAddressDisplayName = New Global.System.Data.DataColumn("FromEmailAddressDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAddressDisplayName)
            Me.columnFromEmailAddress = New Global.System.Data.DataColumn("FromEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAddress)
            Me.columnMachineId = New Global.System.Data.DataColumn("MachineId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineId)
            Me.columnActivationLicenseKey = New Global.System.Data.DataColumn("ActivationLicenseKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivationLicenseKey)
            Me.columnActivationMachineKey = New Global.System.Data.DataColumn("ActivationMachineKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivationMachineKey)
            Me.columnActivationType = New Global.System.Data.DataColumn("ActivationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivationType)
            Me.columnShowClientInTimesheet = New Global.System.Data.DataColumn("ShowClientInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientInTimesheet)
            Me.columnInvoiceBillingTypeId = New Global.System.Data.DataColumn("InvoiceBillingTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceBillingTypeId)
            Me.columnShowBillingRateInInvoiceReport = New Global.System.Data.DataColumn("ShowBillingRateInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBillingRateInInvoiceReport)
            Me.columnInvoiceFooter = New Global.System.Data.DataColumn("InvoiceFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceFooter)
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
            Me.columnShowCompletedProjectInProjectGrid = New Global.System.Data.DataColumn("ShowCompletedProjectInProjectGrid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedProjectInProjectGrid)
            Me.columnShowEmployeeNameInInvoiceReport = New Global.System.Data.DataColumn("ShowEmployeeNameInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowEmployeeNameInInvoiceReport)
            Me.columnCalculateTaskPercentageAutomatically = New Global.System.Data.DataColumn("CalculateTaskPercentageAutomatically", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculateTaskPercentageAutomatically)
            Me.columnIsLock = New Global.System.Data.DataColumn("IsLock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLock)
            Me.columnIncludeCurrentYearInProjectCode = New Global.System.Data.DataColumn("IncludeCurrentYearInProjectCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeCurrentYearInProjectCode)
            Me.columnShowAdditionalProjectInformationType = New Global.System.Data.DataColumn("ShowAdditionalProjectInformationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAdditionalProjectInformationType)
            Me.columnEnableOfflineTimesheet = New Global.System.Data.DataColumn("EnableOfflineTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOfflineTimesheet)
            Me.columnAccountId.AllowDBNull = false
            Me.columnAccountTypeId.AllowDBNull = false
            Me.columnAccountName.AllowDBNull = false
            Me.columnAccountName.MaxLength = 500
            Me.columnAddress1.MaxLength = 500
            Me.columnAddress2.MaxLength = 500
            Me.columnZipCode.MaxLength = 100
            Me.columnState.MaxLength = 100
            Me.columnCity.MaxLength = 100
            Me.columnCountryId.AllowDBNull = false
            Me.columnEMailAddress.MaxLength = 100
            Me.columnTelephone.MaxLength = 100
            Me.columnFax.MaxLength = 100
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnModifiedOn.AllowDBNull = false
            Me.columnShowClockStartEnd.AllowDBNull = false
            Me.columnAccountPreferencesId.AllowDBNull = false
            Me.columnTimeZoneId.AllowDBNull = false
            Me.columnLicenseKey.MaxLength = 100
            Me.columnTimeEntryFormat.MaxLength = 25
            Me.columnFromEmailAddressDisplayName.MaxLength = 100
            Me.columnFromEmailAddress.MaxLength = 50
            Me.columnMachineId.MaxLength = 100
            Me.columnActivationLicenseKey.MaxLength = 100
            Me.columnActivationMachineKey.MaxLength = 100
            Me.columnActivationType.MaxLength = 100
            Me.columnInvoiceFooter.MaxLength = 4000
            Me.columnProjectCodePrefix.MaxLength = 10
            Me.columnTimesheetSort.MaxLength = 50
            Me.columnShowCostCenterInTimesheetBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountRow() As vueAccountRow
            Return CType(Me.NewRow,vueAccountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountRowChanged(Me, New vueAccountRowChangeEvent(CType(e.Row,vueAccountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountRowChanging(Me, New vueAccountRowChangeEvent(CType(e.Row,vueAccountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountRowDeleted(Me, New vueAccountRowChangeEvent(CType(e.Row,vueAccountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountRowDeleting(Me, New vueAccountRowChangeEvent(CType(e.Row,vueAccountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountRow(ByVal row As vueAccountRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
