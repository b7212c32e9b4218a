' Raises FilterClick with the chosen client, active status and project status when the Show button
' is clicked, for whichever page handles the event.
Imports System.Web
Imports System.Web.Security

Partial Class Reports_ControlsFilter_fltProjectListReport
    Inherits System.Web.UI.UserControl

    Public Event FilterClick(ByVal AccountClientId As Integer, ByVal IsActive As Boolean, ByVal ProjectStatusId As Integer)

    Protected Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The active-status value must convert to Boolean, such as "True" or "False", and the
        ' other two must be numeric.
        RaiseEvent FilterClick(ddlClientName.SelectedValue, ddlActiveStatus.SelectedValue, ddlProjectStatus.SelectedValue)
    End Sub
End Class
