''' <summary>
''' External users are the account's employees of type 2, each tied to a client. The adapter's Insert and
''' Update take every column of AccountEmployee, so the grid and the form save their columns on the row.
''' </summary>
Partial Public Class AccountAdmin_Controls_ctlExternalUserList
    Inherits System.Web.UI.UserControl

    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents DetailsView1 As Global.System.Web.UI.WebControls.DetailsView

    Protected Sub GridView1_RowUpdating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewUpdateEventArgs) Handles GridView1.RowUpdating
        Dim Table As AccountEmployee.AccountEmployeeDataTable = New AccountEmployeeTableAdapters.AccountEmployeeTableAdapter().GetDataByAccountEmployeeID(e.Keys("AccountEmployeeId"))
        SaveExternalUser(Table, Table(0), e.NewValues)
        e.Cancel = True
        GridView1.EditIndex = -1
    End Sub

    Protected Sub DetailsView1_ItemInserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.DetailsViewInsertEventArgs) Handles DetailsView1.ItemInserting
        Dim Table As New AccountEmployee.AccountEmployeeDataTable
        Dim Row As AccountEmployee.AccountEmployeeRow = Table.NewAccountEmployeeRow
        Row.AccountId = DBUtilities.GetSessionAccountId
        Row.AccountRoleId = New TimeLiveDataSetTableAdapters.AccountRoleTableAdapter().GetAccountRoleForExternalUser(Row.AccountId)(0).AccountRoleId
        Row.EmployeeTypeId = 2
        ' Signing in reads the employee's country, which is the account's.
        Row.CountryId = New TimeLiveDataSetTableAdapters.AccountTableAdapter().GetDataByAccountId(Row.AccountId)(0).CountryId
        Row.IsDeleted = False
        Row.IsEmailSend = False
        Row.IsForcePasswordChange = False
        Row.CreatedOn = Now
        Row.CreatedByEmployeeId = DBUtilities.GetSessionAccountEmployeeId
        SaveExternalUser(Table, Row, e.Values)
        e.Cancel = True
    End Sub

    Private Sub SaveExternalUser(ByVal Table As AccountEmployee.AccountEmployeeDataTable, ByVal Row As AccountEmployee.AccountEmployeeRow, ByVal Values As IOrderedDictionary)
        For Each Name As String In Values.Keys
            Row(Name) = If(Values(Name) Is Nothing OrElse Values(Name).ToString = "", DBNull.Value, Values(Name))
        Next
        Row.ModifiedOn = Now
        Row.ModifiedByEmployeeId = DBUtilities.GetSessionAccountEmployeeId
        If Row.RowState = DataRowState.Detached Then Table.AddAccountEmployeeRow(Row)
        Call New AccountEmployeeTableAdapters.AccountEmployeeTableAdapter().Update(Table)
        GridView1.DataBind()
    End Sub
End Class
