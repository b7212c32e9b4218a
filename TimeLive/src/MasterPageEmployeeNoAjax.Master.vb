Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class MasterPageEmployeeNoAjax
    Inherits MasterPage

#Region "This Page Variables"


#End Region

#Region "Page Events"

    Protected Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Init
        ' This reads Session directly instead of AuthenticateBLL, and this master sets no page
        ' culture.
        If System.Web.HttpContext.Current.Session.IsNewSession Then
            System.Web.Security.FormsAuthentication.SignOut()
            ' This does not end the request; returning skips the permission check, which would send the
            ' browser on to NoPermission instead.
            System.Web.Security.FormsAuthentication.RedirectToLoginPage()
            Return
        End If

        'Check Page Permission
        If Not AccountPagePermissionBLL.IsPageHasRightsByPage(Me.Page) Then
            Response.Redirect("~/Employee/NoPermission.aspx", True)
        End If
    End Sub

#End Region


End Class
