Partial Public Class Employee_Controls_ctlAccountEmployeeTimeOffRequestApprovalDetailsReadOnly
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>
    ''' The request's id comes as text in the query string; the adapter takes a Guid.
    ''' </summary>
    Protected Sub ObjectDataSource1_Selecting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceSelectingEventArgs) Handles ObjectDataSource1.Selecting
        If e.InputParameters("AccountEmployeeTimeOffRequestId") IsNot Nothing Then
            e.InputParameters("AccountEmployeeTimeOffRequestId") = New Guid(CStr(e.InputParameters("AccountEmployeeTimeOffRequestId")))
        End If
    End Sub
End Class
