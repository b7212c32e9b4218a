' Raises FilterClick with the chosen location, department and role when the Show button is
' clicked, for whichever page handles the event.
Imports System.Web
Imports System.Web.Security

Partial Class Reports_ControlsReports_fltEmployeeListReport
    Inherits System.Web.UI.UserControl

    Public Event FilterClick(ByVal AccountLocationId As Integer, _
                           ByVal AccountDepartmentId As Integer, _
                           ByVal AccountRoleId As Integer)

    Protected Sub Show_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each SelectedValue string is converted implicitly to Integer, so a value that isn't
        ' numeric throws here.
        RaiseEvent FilterClick(ddlLocation.SelectedValue, ddlDepartment.SelectedValue, ddlRole.SelectedValue)
    End Sub

End Class
