' Time entry master pages run access checks during Init: a new session is logged out, the page
' culture is set, and a user without rights is redirected to NoPermission. Callbacks get no
' separate handling here.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class MasterPageEmployeeBaseTimeEntry
    Inherits MasterPage

#Region "This Page Variables"


#End Region

    Protected Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Init
        If AuthenticateBLL.IsNewSession = True Then
            AuthenticateBLL.DoLogout(Page, False)
        End If

        LocaleUtilitiesBLL.SetPageCultureSetting(Me.Page)

        'Check Page Permission
        If Not AccountPagePermissionBLL.IsPageHasRightsByPage(Me.Page) Then
            ' True ends the request once the redirect is queued.
            Response.Redirect("~/Employee/NoPermission.aspx", True)
        End If
    End Sub


End Class
