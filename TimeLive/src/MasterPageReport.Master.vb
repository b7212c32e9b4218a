' Sets the page culture during Init, with no session or permission checks.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class Masters_MasterPageReport
    Inherits System.Web.UI.MasterPage

    Protected Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Init
        LocaleUtilitiesBLL.SetPageCultureSetting(Me.Page)
    End Sub
End Class
