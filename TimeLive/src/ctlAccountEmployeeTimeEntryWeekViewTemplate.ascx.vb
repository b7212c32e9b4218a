Partial Public Class Employee_Controls_ctlAccountEmployeeTimeEntryWeekViewTemplate
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>
    ''' The week shown is the current one, Sunday to Saturday.
    ''' </summary>
    Protected Sub ObjectDataSource1_Selecting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceSelectingEventArgs) Handles ObjectDataSource1.Selecting
        Dim StartDate As Date = Today.AddDays(-Today.DayOfWeek)
        e.InputParameters("TimeEntryStartDate") = StartDate
        e.InputParameters("TimeEntryEndDate") = StartDate.AddDays(6)
    End Sub
End Class
