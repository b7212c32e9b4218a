Partial Public Class AccountEmployee
    Inherits Global.System.Data.DataSet

    Partial Public Class AccountEmployeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountEmployeeRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountEmployeeRowChanging As AccountEmployeeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountEmployeeRowChanged As AccountEmployeeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountEmployeeRowDeleting As AccountEmployeeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountEmployeeRowDeleted As AccountEmployeeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddAccountEmployeeRow(ByVal row As AccountEmployeeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddAccountEmployeeRow( _
                    ByVal Password As String, _
                    ByVal FirstName As String, _
                    ByVal LastName As String, _
                    ByVal MiddleName As String, _
                    ByVal EMailAddress As String, _
                    ByVal AccountId As Integer, _
                    ByVal AccountDepartmentId As Integer, _
                    ByVal AccountRoleId As Integer, _
                    ByVal AddressLine1 As String, _
                    ByVal AddressLine2 As String, _
                    ByVal City As String, _
                    ByVal Zip As String, _
                    ByVal CountryId As Short, _
                    ByVal HomePhoneNo As String, _
                    ByVal WorkPhoneNo As String, _
                    ByVal MobilePhoneNo As String, _
                    ByVal StartDate As Date, _
                    ByVal TerminationDate As Date, _
                    ByVal IsDeleted As Boolean, _
                    ByVal IsDisabled As Boolean, _
                    ByVal DefaultProjectId As Integer, _
                    ByVal TimeZoneId As Byte, _
                    ByVal Prefix As String, _
                    ByVal CreatedOn As Date, _
                    ByVal CreatedByEmployeeId As Integer, _
                    ByVal ModifiedOn As Date, _
                    ByVal ModifiedByEmployeeId As Integer, _
                    ByVal AccountLocationId As Integer, _
                    ByVal Notes As String, _
                    ByVal BillingTypeId As Integer, _
                    ByVal FullName As String, _
                    ByVal State As String, _
                    ByVal AllowedAccessFromIP As String, _
                    ByVal ExternalUserClientId As Integer, _
                    ByVal EmployeeTypeId As Byte, _
                    ByVal AccountBillingRateId As Integer, _
                    ByVal Username As String, _
                    ByVal EmployeeCode As String, _
                    ByVal EmployeeManagerId As Integer, _
                    ByVal JobTitle As String, _
                    ByVal EmployeePayTypeId As System.Guid, _
                    ByVal HiredDate As Date, _
                    ByVal StatusId As Integer, _
                    ByVal AccountWorkingDayTypeId As System.Guid, _
                    ByVal LastScheduledEmailSentTime As Date, _
                    ByVal AccountTimeOffPolicyId As System.Guid, _
                    ByVal TimeOffApprovalTypeId As Integer, _
                    ByVal LastTimeOffCalculationScheduledTime As Date, _
                    ByVal InitialPolicy As Boolean, _
                    ByVal AccountHolidayTypeId As System.Guid, _
                    ByVal IsEmailSend As Boolean, _
                    ByVal IsForcePasswordChange As Boolean, _
                    ByVal PasswordChangedDate As Date, _
                    ByVal PasswordVerificationCode As System.Guid, _
                    ByVal CustomField15 As String, _
                    ByVal CustomField14 As String, _
                    ByVal CustomField13 As String, _
                    ByVal CustomField12 As String, _
                    ByVal CustomField11 As String, _
                    ByVal CustomField10 As String, _
                    ByVal CustomField9 As String, _
                    ByVal CustomField8 As String, _
                    ByVal CustomField7 As String, _
                    ByVal CustomField6 As String, _
                    ByVal CustomField5 As String, _
                    ByVal CustomField4 As String, _
                    ByVal CustomField3 As String, _
                    ByVal CustomField2 As String, _
                    ByVal CustomField1 As String, _
                    ByVal UserInterfaceLanguage As String) As AccountEmployeeRow
            Dim rowAccountEmployeeRow As AccountEmployeeRow = CType(Me.NewRow, AccountEmployeeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Password, FirstName, LastName, MiddleName, EMailAddress, AccountId, AccountDepartmentId, AccountRoleId, AddressLine1, AddressLine2, City, Zip, CountryId, HomePhoneNo, WorkPhoneNo, MobilePhoneNo, StartDate, TerminationDate, IsDeleted, IsDisabled, DefaultProjectId, TimeZoneId, Prefix, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, AccountLocationId, Notes, BillingTypeId, FullName, State, AllowedAccessFromIP, ExternalUserClientId, EmployeeTypeId, AccountBillingRateId, Username, EmployeeCode, EmployeeManagerId, JobTitle, EmployeePayTypeId, HiredDate, StatusId, AccountWorkingDayTypeId, LastScheduledEmailSentTime, AccountTimeOffPolicyId, TimeOffApprovalTypeId, LastTimeOffCalculationScheduledTime, InitialPolicy, AccountHolidayTypeId, IsEmailSend, IsForcePasswordChange, PasswordChangedDate, PasswordVerificationCode, CustomField15, CustomField14, CustomField13, CustomField12, CustomField11, CustomField10, CustomField9, CustomField8, CustomField7, CustomField6, CustomField5, CustomField4, CustomField3, CustomField2, CustomField1, UserInterfaceLanguage}
            rowAccountEmployeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountEmployeeRow)
            Return rowAccountEmployeeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployeeRow
            Return CType(Me.Rows.Find(New Object() {AccountEmployeeId}), AccountEmployeeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountEmployeeDataTable = CType(MyBase.Clone, AccountEmployeeDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountEmployeeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountDepartmentId = MyBase.Columns("AccountDepartmentId")
            Me.columnAccountRoleId = MyBase.Columns("AccountRoleId")
            Me.columnAddressLine1 = MyBase.Columns("AddressLine1")
            Me.columnAddressLine2 = MyBase.Columns("AddressLine2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnCountryId = MyBase.Columns("CountryId")
            Me.columnHomePhoneNo = MyBase.Columns("HomePhoneNo")
            Me.columnWorkPhoneNo = MyBase.Columns("WorkPhoneNo")
            Me.columnMobilePhoneNo = MyBase.Columns("MobilePhoneNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnTerminationDate = MyBase.Columns("TerminationDate")
            Me.columnIsDeleted = MyBase.Columns("IsDeleted")
            Me.columnIsDisabled = MyBase.Columns("IsDisabled")
            Me.columnDefaultProjectId = MyBase.Columns("DefaultProjectId")
            Me.columnTimeZoneId = MyBase.Columns("TimeZoneId")
            Me.columnPrefix = MyBase.Columns("Prefix")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnCreatedByEmployeeId = MyBase.Columns("CreatedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnAccountLocationId = MyBase.Columns("AccountLocationId")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnBillingTypeId = MyBase.Columns("BillingTypeId")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnState = MyBase.Columns("State")
            Me.columnAllowedAccessFromIP = MyBase.Columns("AllowedAccessFromIP")
            Me.columnExternalUserClientId = MyBase.Columns("ExternalUserClientId")
            Me.columnEmployeeTypeId = MyBase.Columns("EmployeeTypeId")
            Me.columnAccountBillingRateId = MyBase.Columns("AccountBillingRateId")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnEmployeeCode = MyBase.Columns("EmployeeCode")
            Me.columnEmployeeManagerId = MyBase.Columns("EmployeeManagerId")
            Me.columnJobTitle = MyBase.Columns("JobTitle")
            Me.columnEmployeePayTypeId = MyBase.Columns("EmployeePayTypeId")
            Me.columnHiredDate = MyBase.Columns("HiredDate")
            Me.columnStatusId = MyBase.Columns("StatusId")
            Me.columnAccountWorkingDayTypeId = MyBase.Columns("AccountWorkingDayTypeId")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnAccountTimeOffPolicyId = MyBase.Columns("AccountTimeOffPolicyId")
            Me.columnTimeOffApprovalTypeId = MyBase.Columns("TimeOffApprovalTypeId")
            Me.columnLastTimeOffCalculationScheduledTime = MyBase.Columns("LastTimeOffCalculationScheduledTime")
            Me.columnInitialPolicy = MyBase.Columns("InitialPolicy")
            Me.columnAccountHolidayTypeId = MyBase.Columns("AccountHolidayTypeId")
            Me.columnIsEmailSend = MyBase.Columns("IsEmailSend")
            Me.columnIsForcePasswordChange = MyBase.Columns("IsForcePasswordChange")
            Me.columnPasswordChangedDate = MyBase.Columns("PasswordChangedDate")
            Me.columnPasswordVerificationCode = MyBase.Columns("PasswordVerificationCode")
            Me.columnCustomField15 = MyBase.Columns("CustomField15")
            Me.columnCustomField14 = MyBase.Columns("CustomField14")
            Me.columnCustomField13 = MyBase.Columns("CustomField13")
            Me.columnCustomField12 = MyBase.Columns("CustomField12")
            Me.columnCustomField11 = MyBase.Columns("CustomField11")
            Me.columnCustomField10 = MyBase.Columns("CustomField10")
            Me.columnCustomField9 = MyBase.Columns("CustomField9")
            Me.columnCustomField8 = MyBase.Columns("CustomField8")
            Me.columnCustomField7 = MyBase.Columns("CustomField7")
            Me.columnCustomField6 = MyBase.Columns("CustomField6")
            Me.columnCustomField5 = MyBase.Columns("CustomField5")
            Me.columnCustomField4 = MyBase.Columns("CustomField4")
            Me.columnCustomField3 = MyBase.Columns("CustomField3")
            Me.columnCustomField2 = MyBase.Columns("CustomField2")
            Me.columnCustomField1 = MyBase.Columns("CustomField1")
            Me.columnUserInterfaceLanguage = MyBase.Columns("UserInterfaceLanguage")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountDepartmentId = New Global.System.Data.DataColumn("AccountDepartmentId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDepartmentId)
            Me.columnAccountRoleId = New Global.System.Data.DataColumn("AccountRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountRoleId)
            Me.columnAddressLine1 = New Global.System.Data.DataColumn("AddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine1)
            Me.columnAddressLine2 = New Global.System.Data.DataColumn("AddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnCountryId = New Global.System.Data.DataColumn("CountryId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryId)
            Me.columnHomePhoneNo = New Global.System.Data.DataColumn("HomePhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhoneNo)
            Me.columnWorkPhoneNo = New Global.System.Data.DataColumn("WorkPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPhoneNo)
            Me.columnMobilePhoneNo = New Global.System.Data.DataColumn("MobilePhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePhoneNo)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate)
            Me.columnIsDeleted = New Global.System.Data.DataColumn("IsDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeleted)
            Me.columnIsDisabled = New Global.System.Data.DataColumn("IsDisabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisabled)
            Me.columnDefaultProjectId = New Global.System.Data.DataColumn("DefaultProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultProjectId)
            Me.columnTimeZoneId = New Global.System.Data.DataColumn("TimeZoneId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeZoneId)
            Me.columnPrefix = New Global.System.Data.DataColumn("Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefix)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnCreatedByEmployeeId = New Global.System.Data.DataColumn("CreatedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedByEmployeeId)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnModifiedByEmployeeId = New Global.System.Data.DataColumn("ModifiedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnAccountLocationId = New Global.System.Data.DataColumn("AccountLocationId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountLocationId)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnBillingTypeId = New Global.System.Data.DataColumn("BillingTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTypeId)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnAllowedAccessFromIP = New Global.System.Data.DataColumn("AllowedAccessFromIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowedAccessFromIP)
            Me.columnExternalUserClientId = New Global.System.Data.DataColumn("ExternalUserClientId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalUserClientId)
            Me.columnEmployeeTypeId = New Global.System.Data.DataColumn("EmployeeTypeId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeTypeId)
            Me.columnAccountBillingRateId = New Global.System.Data.DataColumn("AccountBillingRateId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBillingRateId)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnEmployeeCode = New Global.System.Data.DataColumn("EmployeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeCode)
            Me.columnEmployeeManagerId = New Global.System.Data.DataColumn("EmployeeManagerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeManagerId)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnEmployeePayTypeId = New Global.System.Data.DataColumn("EmployeePayTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeePayTypeId)
            Me.columnHiredDate = New Global.System.Data.DataColumn("HiredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiredDate)
            Me.columnStatusId = New Global.System.Data.DataColumn("StatusId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusId)
            Me.columnAccountWorkingDayTypeId = New Global.System.Data.DataColumn("AccountWorkingDayTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkingDayTypeId)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnAccountTimeOffPolicyId = New Global.System.Data.DataColumn("AccountTimeOffPolicyId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffPolicyId)
            Me.columnTimeOffApprovalTypeId = New Global.System.Data.DataColumn("TimeOffApprovalTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOffApprovalTypeId)
            Me.columnLastTimeOffCalculationScheduledTime = New Global.System.Data.DataColumn("LastTimeOffCalculationScheduledTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTimeOffCalculationScheduledTime)
            Me.columnInitialPolicy = New Global.System.Data.DataColumn("InitialPolicy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialPolicy)
            Me.columnAccountHolidayTypeId = New Global.System.Data.DataColumn("AccountHolidayTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountHolidayTypeId)
            Me.columnIsEmailSend = New Global.System.Data.DataColumn("IsEmailSend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEmailSend)
            Me.columnIsForcePasswordChange = New Global.System.Data.DataColumn("IsForcePasswordChange", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForcePasswordChange)
            Me.columnPasswordChangedDate = New Global.System.Data.DataColumn("PasswordChangedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordChangedDate)
            Me.columnPasswordVerificationCode = New Global.System.Data.DataColumn("PasswordVerificationCode", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordVerificationCode)
            Me.columnCustomField15 = New Global.System.Data.DataColumn("CustomField15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField15)
            Me.columnCustomField14 = New Global.System.Data.DataColumn("CustomField14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField14)
            Me.columnCustomField13 = New Global.System.Data.DataColumn("CustomField13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField13)
            Me.columnCustomField12 = New Global.System.Data.DataColumn("CustomField12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField12)
            Me.columnCustomField11 = New Global.System.Data.DataColumn("CustomField11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField11)
            Me.columnCustomField10 = New Global.System.Data.DataColumn("CustomField10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField10)
            Me.columnCustomField9 = New Global.System.Data.DataColumn("CustomField9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField9)
            Me.columnCustomField8 = New Global.System.Data.DataColumn("CustomField8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField8)
            Me.columnCustomField7 = New Global.System.Data.DataColumn("CustomField7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField7)
            Me.columnCustomField6 = New Global.System.Data.DataColumn("CustomField6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField6)
            Me.columnCustomField5 = New Global.System.Data.DataColumn("CustomField5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField5)
            Me.columnCustomField4 = New Global.System.Data.DataColumn("CustomField4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField4)
            Me.columnCustomField3 = New Global.System.Data.DataColumn("CustomField3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField3)
            Me.columnCustomField2 = New Global.System.Data.DataColumn("CustomField2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField2)
            Me.columnCustomField1 = New Global.System.Data.DataColumn("CustomField1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField1)
            Me.columnUserInterfaceLanguage = New Global.System.Data.DataColumn("UserInterfaceLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserInterfaceLanguage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccountEmployeeId}, True))
            Me.columnAccountEmployeeId.AutoIncrement = True
            Me.columnAccountEmployeeId.AllowDBNull = False
            Me.columnAccountEmployeeId.ReadOnly = True
            Me.columnAccountEmployeeId.Unique = True
            Me.columnPassword.AllowDBNull = False
            Me.columnPassword.MaxLength = 100
            Me.columnFirstName.AllowDBNull = False
            Me.columnFirstName.MaxLength = 150
            Me.columnLastName.AllowDBNull = False
            Me.columnLastName.MaxLength = 150
            Me.columnMiddleName.MaxLength = 40
            Me.columnEMailAddress.AllowDBNull = False
            Me.columnEMailAddress.MaxLength = 100
            Me.columnAccountId.AllowDBNull = False
            Me.columnAccountRoleId.AllowDBNull = False
            Me.columnAddressLine1.MaxLength = 300
            Me.columnAddressLine2.MaxLength = 300
            Me.columnCity.MaxLength = 100
            Me.columnZip.MaxLength = 50
            Me.columnHomePhoneNo.MaxLength = 40
            Me.columnWorkPhoneNo.MaxLength = 100
            Me.columnMobilePhoneNo.MaxLength = 100
            Me.columnIsDeleted.AllowDBNull = False
            Me.columnPrefix.MaxLength = 50
            Me.columnCreatedOn.AllowDBNull = False
            Me.columnCreatedByEmployeeId.AllowDBNull = False
            Me.columnModifiedOn.AllowDBNull = False
            Me.columnModifiedByEmployeeId.AllowDBNull = False
            Me.columnNotes.MaxLength = 1000
            Me.columnFullName.ReadOnly = True
            Me.columnState.MaxLength = 40
            Me.columnAllowedAccessFromIP.MaxLength = 40
            Me.columnUsername.MaxLength = 100
            Me.columnEmployeeCode.MaxLength = 100
            Me.columnJobTitle.MaxLength = 200
            Me.columnIsEmailSend.AllowDBNull = False
            Me.columnIsForcePasswordChange.AllowDBNull = False
            Me.columnCustomField15.MaxLength = 2000
            Me.columnCustomField14.MaxLength = 2000
            Me.columnCustomField13.MaxLength = 2000
            Me.columnCustomField12.MaxLength = 2000
            Me.columnCustomField11.MaxLength = 2000
            Me.columnCustomField10.MaxLength = 2000
            Me.columnCustomField9.MaxLength = 2000
            Me.columnCustomField8.MaxLength = 2000
            Me.columnCustomField7.MaxLength = 2000
            Me.columnCustomField6.MaxLength = 2000
            Me.columnCustomField5.MaxLength = 2000
            Me.columnCustomField4.MaxLength = 2000
            Me.columnCustomField3.MaxLength = 2000
            Me.columnCustomField2.MaxLength = 2000
            Me.columnCustomField1.MaxLength = 2000
            Me.columnUserInterfaceLanguage.MaxLength = 40
            Me.ExtendedProperties.Add("Generator_TablePropName", "_AccountEmployee")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AccountEmployee")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewAccountEmployeeRow() As AccountEmployeeRow
            Return CType(Me.NewRow, AccountEmployeeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountEmployeeRow(builder)
        End Function

    End Class

End Class
