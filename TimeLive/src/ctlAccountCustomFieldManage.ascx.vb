Partial Public Class AccountAdmin_Controls_ctlAccountCustomFieldManage
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Selecting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceSelectingEventArgs) Handles ObjectDataSource1.Selecting
        ' The drop-down gives the entity type's id as text; the adapter takes a Guid.
        If String.IsNullOrEmpty(CStr(e.InputParameters("MasterEntityTypeId"))) Then
            e.Cancel = True
        Else
            e.InputParameters("MasterEntityTypeId") = New Guid(CStr(e.InputParameters("MasterEntityTypeId")))
        End If
    End Sub
End Class
