Partial Public Class Employee_Controls_ctlAccountWorkingDayList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        e.InputParameters("AccountWorkingDayTypeId") = Guid.NewGuid
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub

    ''' <summary>
    ''' The grid edits the hours and the name: the type's other settings are kept as they are.
    ''' </summary>
    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        Dim row As DataRow = New AccountWorkingDayTypeTableAdapters.AccountWorkingDayTypeTableAdapter().GetDataByAccountWorkingDayTypeId(e.InputParameters("original_AccountWorkingDayTypeId"))(0)
        For Each p As Parameter In ObjectDataSource1.UpdateParameters
            If e.InputParameters(p.Name) Is Nothing Then e.InputParameters(p.Name) = If(row.IsNull(p.Name), Nothing, row(p.Name))
        Next
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub
End Class
