''' <summary>
''' Sign-up, sign-in and the page guard of the masters.
''' </summary>
Public Class SignInTests
    <Fact>
    Public Sub SignUpThenSignInReachesTheEmployeeHome()
        Dim site As New Site()
        Dim response = site.SignIn(site.SignUp(), "secret")
        Assert.Equal("/Employee/Default.aspx", Site.PageOf(response))
        Assert.Contains("Welcome to TimeLive.", Site.Body(response))
        Assert.Contains("Sign out", Site.Body(response))
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefused()
        Dim site As New Site()
        Dim response = site.SignIn(site.SignUp(), "not the password")
        Assert.Equal("/Default.aspx", Site.PageOf(response))
        Assert.Contains("The user name or password is not correct.", Site.Body(response))
        Assert.StartsWith("/Default.aspx", Site.PageOf(New Site().Get("Employee/Default.aspx")))
    End Sub

    <Fact>
    Public Sub ANewSessionOnAGuardedPageGoesToTheLoginPage()
        Dim response = New Site().Get("Employee/Default.aspx")
        Assert.Equal("/Default.aspx?ReturnUrl=%2fEmployee%2fDefault.aspx", Site.PageOf(response))
        Assert.Contains("btnLogin", Site.Body(response))
    End Sub

    ''' <summary>
    ''' A user of the account's Employee role opens the administration home, which only Administrators may open. The
    ''' user is the signed-up administrator moved to that role in the database, as an administrator would on the
    ''' employees screen. The request ends at the redirect: the page itself neither runs on nor renders.
    ''' </summary>
    <Fact>
    Public Sub APageWithoutRightsGoesToNoPermission()
        Dim site As New Site(followRedirects:=False)
        Dim username = site.SignUp()
        Assert.Equal(1, Rows.Execute("UPDATE AccountEmployee SET AccountRoleId = (SELECT AccountRoleId FROM AccountRole WHERE AccountRole.AccountId = AccountEmployee.AccountId AND MasterAccountRoleId = 4) WHERE Username = @p0", username))
        site.SignIn(username, "secret")
        Dim redirect = site.Get("AccountAdmin/AccountTaxZone.aspx")
        Assert.Equal(HttpStatusCode.Found, redirect.StatusCode)
        Assert.DoesNotContain("<form", Site.Body(redirect))
        Dim response = site.Get(redirect.Headers.Location.OriginalString)
        Assert.Equal("/Employee/NoPermission.aspx", Site.PageOf(response))
        Assert.Contains("Your role has no permission to open that page.", Site.Body(response))
    End Sub
End Class
