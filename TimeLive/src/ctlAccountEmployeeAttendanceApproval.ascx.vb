Partial Public Class Employee_Controls_ctlAccountEmployeeAttendanceApproval
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        e.InputParameters("ApprovedOn") = Now
        e.InputParameters("ModifiedOn") = Now
    End Sub
End Class
