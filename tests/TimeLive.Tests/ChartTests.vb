' Checks AccountEmployeeChartsTableAdapter's default charts: the account's five, created for the
' administrator, then an employee's own five. It also checks that editing the employee's copy
' leaves the administrator's chart untouched.
Imports AccountEmployeeChartTableAdapters

''' <summary>
''' AccountEmployeeChart.vb: the dashboard charts that a new account and a new employee start with.
''' </summary>
Public Class ChartTests
    <Fact>
    Public Sub EveryEmployeeGetsTheDefaultChartsAndMayChangeThem()
        Dim adminId As Integer
        Dim accountId = NewAccount(adminId)
        Dim adapter As New AccountEmployeeChartsTableAdapter()
        ' The system chart id that picks one chart, My Overdue Tasks, out of the five defaults.
        Dim overdueTasks = New Guid("207ce995-f826-4d17-ae63-39b4e4d198bb")

        ' The returned 5 is the number of chart rows inserted.
        Assert.Equal(5, adapter.InsertDefault(accountId))
        Dim chart = adapter.GetAccountEmployeeChartsByAccountIdAccountEmployeeIdSystemChartId(accountId, adminId, overdueTasks).Single()
        Assert.Equal("My Overdue Tasks", chart.AccountChartName)
        Assert.Equal(New Guid("0d8703f3-7e4f-4590-b674-629e31a557f8"), chart.SystemChartTypeId)
        Assert.True(chart.IsCollectPieSlices And chart.IsShowLegend And Not chart.IsShowExploded)
        Assert.Equal({"Gray", "Others", "Concave", "Pastel"}, {chart.CollectedColor, chart.CollectedLabel, chart.DrawingStyle, chart.StandardPalette})
        Assert.Equal({5, 20, 3}, {chart.CollectedThreshold, chart.DoughnutRadius, chart.CollectedPercentage})
        Assert.Equal(0.8, chart.PointWidth)
        Assert.Equal(adminId, chart.CreatedByEmployeeId)

        Dim employeeId = NewEmployee(accountId, "Eve", "Employee")
        ' Another five rows, owned by the employee; this copy differs from the administrator's,
        ' with Blue instead of Gray.
        Assert.Equal(5, adapter.InsertDefaultForEmployeee(accountId, employeeId))
        Dim own = adapter.GetAccountEmployeeChartsByAccountIdAccountEmployeeIdSystemChartId(accountId, employeeId, overdueTasks).Single()
        Assert.Equal("Blue", own.CollectedColor)

        own.AccountChartName = "Late work"
        own.SetCollectedColorNull()
        Assert.Equal(1, adapter.Update(own))
        Dim changed = adapter.GetDataByAccountChartId(own.AccountChartId).Single()
        Assert.Equal("Late work", changed.AccountChartName)
        Assert.True(changed.IsCollectedColorNull())
        ' Update wrote only the employee's row, so the administrator's chart keeps its name.
        Assert.Equal("My Overdue Tasks", adapter.GetDataByAccountChartId(chart.AccountChartId).Single().AccountChartName)
    End Sub
End Class
