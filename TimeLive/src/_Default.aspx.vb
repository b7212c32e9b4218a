''' <summary>
''' The sign-in page (forms loginUrl): a user of an account signs in with the name and password of their
''' employee row.
''' </summary>
Partial Public Class _Default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' On a match the user's values go into a fresh session (DBUtilities, AuthenticateBLL, LocaleUtilitiesBLL and
    ''' AccountPagePermissionBLL read them), the forms cookie is set and the browser goes on to ReturnUrl or the
    ''' employee home. Otherwise the page stays, with the reason.
    ''' </summary>
    Protected Sub btnLogin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim adapter As New AccountEmployeeTableAdapters.vueAccountEmployeeTableAdapter
        Dim employees As AccountEmployee.vueAccountEmployeeDataTable = adapter.GetDataByUsernameAndPassword(txtUsername.Text, txtPassword.Text)
        If employees.Rows.Count = 0 Then
            ' The name alone also finds a disabled user, whom the query with the password leaves out.
            Dim named As AccountEmployee.vueAccountEmployeeDataTable = adapter.GetDataByEmployeeLogin(txtUsername.Text)
            If named.Rows.Count > 0 AndAlso named(0).IsDisabled Then
                lblMessage.Text = "This user is disabled."
            Else
                lblMessage.Text = "The user name or password is not correct."
            End If
            Return
        End If

        Dim employee As AccountEmployee.vueAccountEmployeeRow = employees(0)
        Session.Clear()
        Session("AccountId") = employee.AccountId
        Session("AccountEmployeeId") = employee.AccountEmployeeId
        Session("AccountRoleId") = employee.AccountRoleId
        Session("EmployeeName") = employee("EmployeeName").ToString()
        Session("TimesheetSort") = If(employee.IsNull("TimesheetSort"), Nothing, employee("TimesheetSort"))
        Session("CultureInfoName") = If(employee.IsNull("CultureInfoName"), Nothing, employee("CultureInfoName"))
        FormsAuthentication.SetAuthCookie(employee.Username, False)
        ' Not RedirectFromLoginPage, which under Mono sends the browser without a ReturnUrl to the site's Default.aspx
        ' (this page) instead of defaultUrl. Only a path on this site is followed.
        Dim returnUrl As String = Request.QueryString("ReturnUrl")
        If String.IsNullOrEmpty(returnUrl) OrElse Not returnUrl.StartsWith("/") OrElse returnUrl.StartsWith("//") Then
            returnUrl = FormsAuthentication.DefaultUrl
        End If
        Response.Redirect(returnUrl, False)
    End Sub
End Class
