''' <summary>
''' Project tasks for the employee charts.
''' </summary>
Public Class AccountProjectTaskBLL
    ''' <summary>
    ''' The employee's open assigned tasks in the account that have some completed percent.
    ''' </summary>
    Public Function GetAssignedOpenAccountProjectTasksByAccountEmployeeIdForChart(ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer) As TimeLiveDataSet.vueAccountProjectTaskDataTable
        Dim tasks As New TimeLiveDataSet.vueAccountProjectTaskDataTable
        tasks.Merge(New AccountEmployeeChartTableAdapters.vueAccountProjectTaskTableAdapter().GetAssignedAccountProjectTasksForCompletePercentageChart(AccountId, AccountEmployeeId), False, MissingSchemaAction.Ignore)
        Return tasks
    End Function

    ''' <summary>
    ''' Per project of the account, how many of the employee's open tasks are past their deadline
    ''' (ProjectName, OverdueTasks); projects without any are left out.
    ''' </summary>
    Public Function GetAssignedOverdueAccountProjectTasksByAccountEmployeeIdForChart(ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer) As DataTable
        Dim tasks As DataTable = New TimeLiveDataSetTableAdapters.AccountProjectTaskTableAdapter().GetDataByAccountEmployeeId(AccountEmployeeId)
        Dim overdue As String = "ISNULL(Completed, False) = False AND ISNULL(IsDisabled, False) = False AND DeadlineDate < #" & Date.Today.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# AND AccountProjectId = "
        Dim chart As New DataTable
        chart.Columns.Add("ProjectName", GetType(String))
        chart.Columns.Add("OverdueTasks", GetType(Integer))
        For Each project As DataRow In New TimeLiveDataSetTableAdapters.vueAccountProjectsTableAdapter().GetDataByAccountId(AccountId, False).Rows
            Dim count As Integer = tasks.Select(overdue & project("AccountProjectId")).Length
            If count > 0 Then chart.Rows.Add(project("ProjectName"), count)
        Next
        Return chart
    End Function
End Class
