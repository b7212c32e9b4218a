Partial Public Class AccountAdmin_Controls_ctlAccountExpenseList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
        ' The rate comes from the form as text; the adapter's parameter is a Nullable(Of Double).
        If TypeOf e.InputParameters("DefaultExpenseRate") Is String Then e.InputParameters("DefaultExpenseRate") = CDbl(e.InputParameters("DefaultExpenseRate"))
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub
End Class
