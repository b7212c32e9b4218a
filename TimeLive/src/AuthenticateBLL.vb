''' <summary>
''' The signed-in user's session, as the sign-in page (Default.aspx) fills it, and signing out.
''' </summary>
Public Class AuthenticateBLL
    ''' <summary>
    ''' True when the session holds no signed-in user: it has just started (the user's one ran out or the
    ''' site restarted) or the user signed out.
    ''' </summary>
    Public Shared Function IsNewSession() As Boolean
        Return HttpContext.Current.Session("AccountEmployeeId") Is Nothing
    End Function

    ''' <summary>
    ''' Signs the user out, ends the session and sends the browser to the login page, ending this request.
    ''' Unless the user asked to sign out (isUserSignOut), the page's address goes along as ReturnUrl, so that
    ''' signing in again comes back to it.
    ''' </summary>
    Public Shared Sub DoLogout(ByVal page As Page, ByVal isUserSignOut As Boolean)
        SignOut(page)
        page.Response.Redirect(GetLoginUrl(page, isUserSignOut), True)
    End Sub

    ''' <summary>
    ''' DoLogout for a callback, whose partial response needs the redirect that the callback follows.
    ''' </summary>
    Public Shared Sub DoLogoutForCallBack(ByVal page As Page, ByVal isUserSignOut As Boolean)
        SignOut(page)
        DevExpress.Web.ASPxClasses.ASPxWebControl.RedirectOnCallback(GetLoginUrl(page, isUserSignOut))
    End Sub

    Private Shared Sub SignOut(ByVal page As Page)
        FormsAuthentication.SignOut()
        page.Session.Abandon()
    End Sub

    Private Shared Function GetLoginUrl(ByVal page As Page, ByVal isUserSignOut As Boolean) As String
        If isUserSignOut Then
            Return FormsAuthentication.LoginUrl
        End If
        Return FormsAuthentication.LoginUrl & "?ReturnUrl=" & HttpUtility.UrlEncode(page.Request.RawUrl)
    End Function
End Class
