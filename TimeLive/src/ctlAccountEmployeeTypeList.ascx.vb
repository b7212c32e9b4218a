Partial Public Class AccountAdmin_Controls_ctlAccountEmployeeTypeList
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        e.InputParameters("AccountEmployeeTypeId") = System.Guid.NewGuid
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters)
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
        ' The kept Guid comes back from the page as text.
        If TypeOf e.InputParameters("MasterEmployeeTypeId") Is String Then e.InputParameters("MasterEmployeeTypeId") = New Guid(CStr(e.InputParameters("MasterEmployeeTypeId")))
        ' The list's query has no IsVendor: the row keeps its own.
        Dim Row As AccountEmployeeType.AccountEmployeeTypeRow = New AccountEmployeeTypeTableAdapters.AccountEmployeeTypeTableAdapter().GetDataByAccountEmployeeTypeId(e.InputParameters("original_AccountEmployeeTypeId"))(0)
        If Not Row.IsIsVendorNull Then e.InputParameters("IsVendor") = Row.IsVendor
    End Sub
End Class
