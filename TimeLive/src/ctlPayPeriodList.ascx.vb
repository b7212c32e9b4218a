Partial Public Class AccountAdmin_Controls_ctlPayPeriodList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        e.InputParameters("AccountTimesheetPeriodTypeId") = System.Guid.NewGuid
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
        ' These come from the form as text; the adapter's parameters are Nullable(Of Short).
        For Each Name As String In New String() {"SystemInitialDaysOfThePeriodId", "InitialDayOfTheMonth"}
            If TypeOf e.InputParameters(Name) Is String Then e.InputParameters(Name) = CShort(e.InputParameters(Name))
        Next
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub
End Class
