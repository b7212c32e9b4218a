Partial Public Class Employee_Controls_ctlChartCustomization
    Inherits System.Web.UI.UserControl

    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents ObjectDataSource2 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>
    ''' An employee who has no charts yet gets the default ones to customize.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not IsPostBack Then
            If New AccountEmployeeChartTableAdapters.VueAccountEmployeeChartTableAdapter().GetDataByAccountIdAndAccountEmployeeId(DBUtilities.GetSessionAccountId, DBUtilities.GetSessionAccountEmployeeId).Rows.Count = 0 Then
                Call New AccountEmployeeChartTableAdapters.AccountEmployeeChartsTableAdapter().InsertDefaultForEmployeee(DBUtilities.GetSessionAccountId, DBUtilities.GetSessionAccountEmployeeId)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The form edits the chart's display options: its other values are kept as they are.
    ''' </summary>
    Protected Sub ObjectDataSource2_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource2.Updating
        Dim row As DataRow = New AccountEmployeeChartTableAdapters.AccountEmployeeChartsTableAdapter().GetDataByAccountChartId(e.InputParameters("original_AccountChartId"))(0)
        For Each p As Parameter In ObjectDataSource2.UpdateParameters
            If e.InputParameters(p.Name) Is Nothing Then e.InputParameters(p.Name) = If(row.IsNull(p.Name), Nothing, row(p.Name))
        Next
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource2_Updated(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceStatusEventArgs) Handles ObjectDataSource2.Updated
        GridView1.DataBind()
    End Sub
End Class
