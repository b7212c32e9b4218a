''' <summary>
''' Signs up a new account: the account, its copies of the template (Master*) rows and its administrator, who then
''' signs in on the login page.
''' </summary>
Partial Class Reports_ControlsReports_ctlNewAccountSignup
    Inherits System.Web.UI.UserControl

    ' The values a new account starts with, which its preferences change later.
    Private Const AccountTypeId As Short = 1
    Private Const CountryId As Short = 1
    Private Const TimeZoneId As Byte = 1
    Private Const Version As String = "Hosted"
    Private Const UserInterfaceLanguage As String = "en-US"

    Protected Sub btnSignup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSignup.Click
        For Each field As TextBox In New TextBox() {txtAccountName, txtFirstName, txtLastName, txtEMailAddress, txtUsername, txtPassword}
            If field.Text.Trim() = "" Then
                lblMessage.Text = "Please fill in every field."
                Return
            End If
        Next
        If New AccountEmployeeTableAdapters.vueAccountEmployeeTableAdapter().GetDataByEmployeeLogin(txtUsername.Text).Rows.Count > 0 Then
            lblMessage.Text = "This user name is taken; please choose another."
            Return
        End If
        CreateAccount()
        Response.Redirect(FormsAuthentication.LoginUrl, False)
    End Sub

    ''' <summary>
    ''' Each template copy comes after the rows it refers to (currencies before preferences and exchange rates, the
    ''' timesheet period type before working day types, expense types before expenses, ...), and those that refer to
    ''' the account's employees after the administrator.
    ''' </summary>
    Private Sub CreateAccount()
        Dim today As Date = Now
        Dim accountId As Integer = New TimeLiveDataSetTableAdapters.AccountTableAdapter().InsertAccount(AccountTypeId, txtAccountName.Text, Nothing, Nothing, Nothing, Nothing, Nothing, CountryId, txtEMailAddress.Text, Nothing, Nothing, Nothing, False, False, Nothing, today, today, TimeZoneId, Nothing)

        Call New AccountCurrencyTableAdapters.AccountCurrencyTableAdapter().InsertDefault(accountId)
        Call New AccountCurrencyExchangeRateTableAdapters.AccountCurrencyExchangeRateTableAdapter().InsertDefault(accountId, today.Date, Date.MaxValue.Date)
        Call New AccountPreferencesTableAdapters.AccountPreferencesTableAdapter().InsertDefault(accountId, Version, UserInterfaceLanguage)
        Call New AccountFeatureManagementTableAdapters.AccountFeaturesTableAdapter().InsertQuery(accountId)
        Dim administratorRoleId As Integer = New TimeLiveDataSetTableAdapters.AccountRoleTableAdapter().InsertDefault(accountId, 0)
        Dim departmentId As Integer = New TimeLiveDataSetTableAdapters.AccountDepartmentTableAdapter().InsertDepartment(accountId, "DD", "Default Department", today, today, 0, 0)
        Dim locationId As Integer = New TimeLiveDataSetTableAdapters.AccountLocationTableAdapter().InsertAccountLocation(accountId, "Default Location", today, 0, today, 0, False)

        Dim employees As New AccountEmployee.AccountEmployeeDataTable
        Dim administrator As AccountEmployee.AccountEmployeeRow = employees.NewAccountEmployeeRow()
        administrator.AccountId = accountId
        administrator.AccountRoleId = administratorRoleId
        administrator.AccountDepartmentId = departmentId
        administrator.AccountLocationId = locationId
        administrator.CountryId = CountryId
        administrator.TimeZoneId = TimeZoneId
        administrator.FirstName = txtFirstName.Text
        administrator.LastName = txtLastName.Text
        administrator.EMailAddress = txtEMailAddress.Text
        administrator.Username = txtUsername.Text
        administrator.Password = txtPassword.Text
        administrator.StartDate = today.Date
        administrator.IsDeleted = False
        administrator.IsDisabled = False
        administrator.IsEmailSend = False
        administrator.IsForcePasswordChange = False
        administrator.CreatedOn = today
        administrator.CreatedByEmployeeId = 0
        administrator.ModifiedOn = today
        administrator.ModifiedByEmployeeId = 0
        employees.AddAccountEmployeeRow(administrator)
        Dim employeeAdapter As New AccountEmployeeTableAdapters.AccountEmployeeTableAdapter
        employeeAdapter.Update(employees)
        Dim employeeId As Integer = employeeAdapter.GetDataByUsername(txtUsername.Text)(0).AccountEmployeeId

        Call New TimeLiveDataSetTableAdapters.AccountStatusTableAdapter().InsertDefault(accountId)
        Call New AccountTimesheetPeriodTypeTableAdapters.AccountTimesheetPeriodTypeTableAdapter().InsertDefault(accountId, employeeId, today)
        Call New AccountWorkingDayTypeTableAdapters.AccountWorkingDayTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New AccountEmployeeTypeTableAdapters.AccountEmployeeTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountBillingTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountTaskTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountProjectTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountWorkTypeTableAdapter().InsertDefault(accountId, employeeId, today)
        Call New AccountCostCenterTableAdapters.AccountCostCenterTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountAbsenceTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountPaymentMethodTableAdapter().InsertDefault(accountId)
        Call New TimeLiveDataSetTableAdapters.AccountExpenseTypeTableAdapter().InsertDefault(accountId)
        Call New TimeLiveDataSetTableAdapters.AccountExpenseTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountTaxZoneTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountTaxCodeTableAdapter().InsertDefault(accountId)
        Call New TimeLiveDataSetTableAdapters.AccountExpenseTypeTaxCodeTableAdapter().InsertDefault(accountId, employeeId, today)
        Call New TimeLiveDataSetTableAdapters.AccountApprovalTypeTableAdapter().InsertDefault(accountId)
        Call New TimeLiveDataSetTableAdapters.AccountApprovalPathTableAdapter().InsertDefault(accountId)
        Call New AccountTimeOffTypeTableAdapters.AccountTimeOffTypeTableAdapter().InsertDefault(accountId, employeeId)
        Call New AccountTimeOffPolicyTableAdapters.AccountTimeOffPolicyTableAdapter().InsertDefault(accountId, employeeId)
        Call New AccountTimeOffPolicyTableAdapters.AccountTimeOffPolicyDetailTableAdapter().InsertDefault(accountId, employeeId)
        Call New TimeLiveDataSetTableAdapters.AccountEMailNotificationPreferenceTableAdapter().InsertDefaultAccountEMailNotificationPreference(accountId)
        Call New TimeLiveDataSetTableAdapters.AccountEMailNotificationPreferenceTableAdapter().InsertDefaultAccountEmployeeEMailNotificationPreference(employeeId)
        Call New AccountEmployeeDashboardTableAdapters.AccountEmployeeDashboardTableAdapter().InsertDefault(accountId)
        Call New AccountEmployeeChartTableAdapters.AccountEmployeeChartsTableAdapter().InsertDefault(accountId)
        Call New AccountBillingRateTableAdapters.AccountBillingRateTableAdapter().InsertDefaultBillingRateOfNewEmployee(accountId, today.Date, Date.MaxValue.Date)
        Call New TimeLiveDataSetTableAdapters.AccountWorkTypeBillingRateTableAdapter().InsertDefaultWorkTypeBillingRateOfNewEmployee(accountId)
        employeeAdapter.UpdateBillingRateIdInNewEmployee(accountId)
        employeeAdapter.UpdateAccountWorkingDayTypeId(accountId)

        ' Each role of the account gets its template's page permissions.
        For Each role As TimeLiveDataSet.AccountRoleRow In New TimeLiveDataSetTableAdapters.AccountRoleTableAdapter().GetDataByAccountId(accountId)
            If Not role.IsMasterAccountRoleIdNull Then
                Call New TimeLiveDataSetTableAdapters.AccountPagePermissionTableAdapter().InsertDefaultPermissionOfRole(accountId, role.AccountRoleId, role.MasterAccountRoleId)
            End If
        Next
    End Sub
End Class
