''' <summary>
''' The signed-in user's name and the sign-out link; the sign-in link when nobody is signed in.
''' </summary>
Partial Class Employee_Controls_ctlLoginStatus
    Inherits System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim isSignedIn As Boolean = Not AuthenticateBLL.IsNewSession
        lblEmployeeName.Text = Session("EmployeeName")
        lblEmployeeName.Visible = isSignedIn
        lnkSignOut.Visible = isSignedIn
        lnkSignIn.NavigateUrl = FormsAuthentication.LoginUrl
        lnkSignIn.Visible = Not isSignedIn
    End Sub

    Protected Sub lnkSignOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkSignOut.Click
        AuthenticateBLL.DoLogout(Page, True)
    End Sub
End Class
