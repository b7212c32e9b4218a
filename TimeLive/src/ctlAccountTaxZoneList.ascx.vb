Partial Public Class AccountAdmin_Controls_ctlAccountTaxZoneList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub
End Class
