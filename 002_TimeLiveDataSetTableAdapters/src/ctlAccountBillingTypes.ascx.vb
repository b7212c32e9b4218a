Partial Public Class AccountAdmin_Controls_ctlAccountBillingTypes
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        e.InputParameters("CreatedOn") = Now
        e.InputParameters("ModifiedOn") = Now
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        e.InputParameters("ModifiedOn") = Now
        ' An empty field comes as ""; the adapter takes Nothing for no value.
        For Each key As String In New String() {"MasterAccountBillingTypeId"}
            If CStr(e.InputParameters(key)) = "" Then e.InputParameters(key) = Nothing
        Next
    End Sub
End Class
