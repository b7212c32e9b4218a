Partial Public Class AccountAdmin_Controls_ctlAccountPagePermissionList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>An empty field comes as ""; the adapter takes Nothing for no value.</summary>
    Protected Sub ObjectDataSource1_Writing(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting, ObjectDataSource1.Updating
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters, "SystemPermissionId", "TillDate", "TillHours")
    End Sub
End Class
