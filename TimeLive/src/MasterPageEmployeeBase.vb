' Base class for employee master pages that runs access checks during Init. A new session is
' logged out, the page culture is applied, and a user without rights to the page is sent to
' NoPermission. Callback requests take separate logout and redirect calls. Profile and
' ApplicationInstance cast the current context's objects to typed forms.
Imports System.Web.UI

Public Class MasterPageEmployeeBase
    Inherits MasterPage

#Region "This Page Variables"


#End Region

    Protected WithEvents C As Global.System.Web.UI.WebControls.ContentPlaceHolder

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            ' CType throws an InvalidCastException if the context profile is not a DefaultProfile.
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Init
        If AuthenticateBLL.IsNewSession = True Then
            ' Callback requests use their own logout call.
            If Me.Page.IsCallback Then
                AuthenticateBLL.DoLogoutForCallBack(Page, False)
            Else
                AuthenticateBLL.DoLogout(Page, False)
            End If
        End If
        LocaleUtilitiesBLL.SetPageCultureSetting(Me.Page)

        'Check Page Permission
        If Not AccountPagePermissionBLL.IsPageHasRightsByPage(Me.Page) Then
            If Me.Page.IsCallback Then
                ' Callbacks are redirected through the DevExpress control rather than through
                ' Response.Redirect.
                DevExpress.Web.ASPxClasses.ASPxWebControl.RedirectOnCallback("~/Employee/NoPermission.aspx")
            Else
                ' True ends the request, so the rest of the page lifecycle does not
                ' execute.
                Response.Redirect("~/Employee/NoPermission.aspx", True)
            End If
        End If
    End Sub

End Class
