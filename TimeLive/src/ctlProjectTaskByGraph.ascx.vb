' Shows the signed-in employee's assigned open tasks as a pie chart, or shows an error label
' instead when there is nothing to plot. Page_Load loads the tasks for the session's employee and
' account, and adds up their completion percentages. The total decides which of the chart and the
' label is visible.
Imports System.Web.UI.DataVisualization.Charting

Public Class Employee_Controls_ctlProjectTaskByGraph
    Inherits System.Web.UI.UserControl

    Protected WithEvents Chart1 As Global.System.Web.UI.DataVisualization.Charting.Chart

    Protected WithEvents LabelGC As Global.System.Web.UI.WebControls.Label

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected WithEvents lblerror As Global.System.Web.UI.WebControls.Label

    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim blObj As New AccountProjectTaskBLL
        Dim tblAcctProjectTasks As TimeLiveDataSet.vueAccountProjectTaskDataTable = blObj.GetAssignedOpenAccountProjectTasksByAccountEmployeeIdForChart(DBUtilities.GetSessionAccountEmployeeId, DBUtilities.GetSessionAccountId)
        Dim totalPercent As Double

        ' Sums CompletedPercent over all rows; for example, two tasks at 0 and 0 give 0, so the
        ' chart is hidden.
        If tblAcctProjectTasks.Rows.Count > 0 Then
            For Each accountProjectTask As TimeLiveDataSet.vueAccountProjectTaskRow In tblAcctProjectTasks.Rows
                totalPercent = totalPercent + accountProjectTask.CompletedPercent
            Next
        End If

        ' A zero total means every slice would be empty, so the label replaces the chart.
        If totalPercent = 0.0 Or tblAcctProjectTasks.Rows.Count = 0 Then
            Chart1.Visible = False
            lblerror.Visible = True
            Chart1.Legends(0).Enabled = False
        Else
            Chart1.Visible = True
            lblerror.Visible = False
            Chart1.Series(0)("PieLabelStyle") = "inside"
            ' The legend entry shows the X value with the Y value in brackets, such as "Design
            ' (40)".
            Chart1.Series(0).LegendText = "#VALX (#VALY)"
            Chart1.Series(0).Label = "#PERCENT{P1}"
            ' This later assignment overrides "inside", so "Disabled" is the label style the chart
            ' uses.
            Chart1.Series(0)("PieLabelStyle") = "Disabled"
            Chart1.Series("Default").ChartType = SeriesChartType.Pie
            Chart1.Legends(0).Enabled = True
            LabelGC.Visible = False
        End If
    End Sub

End Class
