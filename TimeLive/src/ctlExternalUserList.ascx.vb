''' <summary>
''' External users are the account's employees of type 2, each tied to a client. The employees' list
''' (Controls_ctlAccountEmployeeList) saves them: the adapter's Insert and Update take every column of
''' AccountEmployee, so the grid and the form save their columns on the row.
''' </summary>
Partial Public Class AccountAdmin_Controls_ctlExternalUserList
    Inherits System.Web.UI.UserControl

    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents DetailsView1 As Global.System.Web.UI.WebControls.DetailsView

    Protected Sub GridView1_RowUpdating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewUpdateEventArgs) Handles GridView1.RowUpdating
        Controls_ctlAccountEmployeeList.UpdateEmployee(GridView1, e)
    End Sub

    Protected Sub DetailsView1_ItemInserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.DetailsViewInsertEventArgs) Handles DetailsView1.ItemInserting
        Dim Table As New AccountEmployee.AccountEmployeeDataTable
        Dim Row As AccountEmployee.AccountEmployeeRow = Controls_ctlAccountEmployeeList.NewEmployeeRow(Table)
        Row.AccountRoleId = New TimeLiveDataSetTableAdapters.AccountRoleTableAdapter().GetAccountRoleForExternalUser(Row.AccountId)(0).AccountRoleId
        Row.EmployeeTypeId = 2
        Controls_ctlAccountEmployeeList.SaveEmployee(GridView1, Table, Row, e.Values)
        e.Cancel = True
    End Sub
End Class
