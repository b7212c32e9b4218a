''' <summary>
''' The account's employees (the external users, of type 2, have their own list, which saves through the shared
''' members here). The adapter's Insert and Update take every column of AccountEmployee, so the grid and the form
''' save their columns on the row. With ?AccountEmployeeId= the employee's projects are shown to assign.
''' </summary>
Partial Public Class Controls_ctlAccountEmployeeList
    Inherits System.Web.UI.UserControl

    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents DetailsView1 As Global.System.Web.UI.WebControls.DetailsView
    Protected WithEvents CtlAccountEmployeeProject1 As Global.Employee_Controls_ctlAccountEmployeeProject

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CtlAccountEmployeeProject1.Visible = Request.QueryString("AccountEmployeeId") IsNot Nothing
    End Sub

    Protected Sub GridView1_RowUpdating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewUpdateEventArgs) Handles GridView1.RowUpdating
        UpdateEmployee(GridView1, e)
    End Sub

    Protected Sub DetailsView1_ItemInserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.DetailsViewInsertEventArgs) Handles DetailsView1.ItemInserting
        Dim Table As New AccountEmployee.AccountEmployeeDataTable
        SaveEmployee(GridView1, Table, NewEmployeeRow(Table), e.Values)
        e.Cancel = True
        DetailsView1.DataBind()
    End Sub

    ''' <summary>Saves the values of the grid's edited employee on the stored row, and ends the edit.</summary>
    Friend Shared Sub UpdateEmployee(ByVal Grid As GridView, ByVal e As GridViewUpdateEventArgs)
        Dim Table As AccountEmployee.AccountEmployeeDataTable = New AccountEmployeeTableAdapters.AccountEmployeeTableAdapter().GetDataByAccountEmployeeID(e.Keys("AccountEmployeeId"))
        SaveEmployee(Grid, Table, Table(0), e.NewValues)
        e.Cancel = True
        Grid.EditIndex = -1
    End Sub

    ''' <summary>A new employee of the session's account, of Table but not in it yet, with the values no form gives.</summary>
    Friend Shared Function NewEmployeeRow(ByVal Table As AccountEmployee.AccountEmployeeDataTable) As AccountEmployee.AccountEmployeeRow
        Dim Row As AccountEmployee.AccountEmployeeRow = Table.NewAccountEmployeeRow
        Row.AccountId = DBUtilities.GetSessionAccountId
        ' Signing in reads the employee's country, which is the account's.
        Row.CountryId = New TimeLiveDataSetTableAdapters.AccountTableAdapter().GetDataByAccountId(Row.AccountId)(0).CountryId
        Row.IsDeleted = False
        Row.IsEmailSend = False
        Row.IsForcePasswordChange = False
        Row.CreatedOn = Now
        Row.CreatedByEmployeeId = DBUtilities.GetSessionAccountEmployeeId
        Return Row
    End Function

    ''' <summary>
    ''' Sets the form's values on the row (an empty text is no value), saves it (adding a new row to Table) and binds
    ''' the grid again.
    ''' </summary>
    Friend Shared Sub SaveEmployee(ByVal Grid As GridView, ByVal Table As AccountEmployee.AccountEmployeeDataTable, ByVal Row As AccountEmployee.AccountEmployeeRow, ByVal Values As IOrderedDictionary)
        For Each Name As String In Values.Keys
            Row(Name) = If(Values(Name) Is Nothing OrElse Values(Name).ToString = "", DBNull.Value, Values(Name))
        Next
        Row.ModifiedOn = Now
        Row.ModifiedByEmployeeId = DBUtilities.GetSessionAccountEmployeeId
        If Row.RowState = DataRowState.Detached Then Table.AddAccountEmployeeRow(Row)
        Call New AccountEmployeeTableAdapters.AccountEmployeeTableAdapter().Update(Table)
        Grid.DataBind()
    End Sub
End Class
