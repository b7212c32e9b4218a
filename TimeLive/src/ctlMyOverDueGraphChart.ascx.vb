' Switches the chart's look to match the type picked in DropDownList1 on every load, postbacks
' included, so the choice is reapplied on each round trip without any stored state. Each
' recognized choice sets the chart type of the series named Default. It turns the first legend on
' only for Pie and Doughnut, and shows LabelGC only when that legend is off. Label and legend text
' for the first series are then set whatever type was chosen.
Partial Class Employee_Controls_ctlMyOverDueGraphChart
    Inherits System.Web.UI.UserControl


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Values are matched exactly, including case. An unmatched value skips every branch and
        ' leaves the chart type, the legend and LabelGC as they already were.
        If DropDownList1.SelectedValue = "Column" Then
            Chart1.Series("Default").ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Column
            Chart1.Legends(0).Enabled = False
            LabelGC.Visible = True
        ElseIf DropDownList1.SelectedValue = "Pie" Then
            Chart1.Series("Default").ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Pie
            ' Pie and doughnut charts draw no category axis, so the legend is where the category
            ' names appear.
            Chart1.Legends(0).Enabled = True
            LabelGC.Visible = False
        ElseIf DropDownList1.SelectedValue = "Bubble" Then
            Chart1.Series("Default").ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Bubble
            Chart1.Legends(0).Enabled = False
            LabelGC.Visible = True
        ElseIf DropDownList1.SelectedValue = "Doughnut" Then
            Chart1.Series("Default").ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.Legends(0).Enabled = True
            LabelGC.Visible = False
        ElseIf DropDownList1.SelectedValue = "Area" Then
            Chart1.Series("Default").ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Area
            Chart1.Legends(0).Enabled = False
            LabelGC.Visible = True
        ElseIf DropDownList1.SelectedValue = "Bar" Then
            Chart1.Series("Default").ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Bar
            Chart1.Legends(0).Enabled = False
            LabelGC.Visible = True
        End If
        ' The chart fills in these keywords for each point. A point with X value Overdue and Y
        ' value 3 gets the legend text Overdue (3), and its label shows its share of the series
        ' total to one decimal place. PieLabelStyle is read only by pie-style chart types.
        Chart1.Series(0)("PieLabelStyle") = "inside"
        Chart1.Series(0).LegendText = "#VALX (#VALY)"
        Chart1.Series(0).Label = "#PERCENT{P1}"
    End Sub

    Protected Sub DropDownList1_DataBinding(sender As Object, e As EventArgs) Handles DropDownList1.DataBinding

    End Sub

    Protected Sub DropDownList1_DataBound(sender As Object, e As EventArgs) Handles DropDownList1.DataBound

    End Sub

    Protected Sub DropDownList1_Disposed(sender As Object, e As EventArgs) Handles DropDownList1.Disposed

    End Sub

    Protected Sub DropDownList1_Init(sender As Object, e As EventArgs) Handles DropDownList1.Init

    End Sub

    Protected Sub DropDownList1_Load(sender As Object, e As EventArgs) Handles DropDownList1.Load

    End Sub

    Protected Sub DropDownList1_PreRender(sender As Object, e As EventArgs) Handles DropDownList1.PreRender

    End Sub

    Protected Sub DropDownList1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownList1.SelectedIndexChanged

    End Sub

    Protected Sub DropDownList1_TextChanged(sender As Object, e As EventArgs) Handles DropDownList1.TextChanged

    End Sub

    Protected Sub DropDownList1_Unload(sender As Object, e As EventArgs) Handles DropDownList1.Unload

    End Sub

End Class
