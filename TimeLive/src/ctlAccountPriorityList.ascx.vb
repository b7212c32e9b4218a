Partial Public Class AccountAdmin_Controls_ctlAccountPriorityList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>An empty order comes as ""; the adapter takes a number.</summary>
    Protected Sub ObjectDataSource1_Writing(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting, ObjectDataSource1.Updating
        If CStr(e.InputParameters("PriorityOrder")) = "" Then e.InputParameters("PriorityOrder") = 0
    End Sub
End Class
