Partial Public Class AccountAdmin_Controls_ctlAccountTimeOffTypeList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        e.InputParameters("AccountTimeOffTypeId") = Guid.NewGuid
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
        ' The hidden field gives the master type's id as text (empty when there is none).
        If String.IsNullOrEmpty(CStr(e.InputParameters("MasterTimeOffTypeId"))) Then
            e.InputParameters("MasterTimeOffTypeId") = Nothing
        Else
            e.InputParameters("MasterTimeOffTypeId") = New Guid(CStr(e.InputParameters("MasterTimeOffTypeId")))
        End If
    End Sub
End Class
