' Code-behind page whose load handler does nothing on any request.
Partial Public Class Employee_MyTasksByDuration_Chart_
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

End Class
