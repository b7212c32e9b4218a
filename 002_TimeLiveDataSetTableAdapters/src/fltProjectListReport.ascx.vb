Imports System.Web
Imports System.Web.Security

Partial Class Reports_ControlsFilter_fltProjectListReport
    Inherits System.Web.UI.UserControl

    Public Event FilterClick(ByVal AccountClientId As Integer, ByVal IsActive As Integer, ByVal ProjectStatusId As Integer)

    Protected Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Item values convert implicitly, so every list needs whole numbers. IsActive is -1 (all),
        ' 1 (active) or 0 (inactive), as the project report query reads it.
        RaiseEvent FilterClick(ddlClientName.SelectedValue, ddlActiveStatus.SelectedValue, ddlProjectStatus.SelectedValue)
    End Sub
End Class
