Partial Public Class WebReport_RuntimeReport_Controls_ReportControl
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource
    Protected WithEvents ObjectDataSource2 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>
    ''' The report's id comes as text in the query string; the adapters take a Guid.
    ''' </summary>
    Protected Sub ObjectDataSource_Selecting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceSelectingEventArgs) Handles ObjectDataSource1.Selecting, ObjectDataSource2.Selecting
        If e.InputParameters("AccountReportId") IsNot Nothing Then
            e.InputParameters("AccountReportId") = New Guid(CStr(e.InputParameters("AccountReportId")))
        End If
    End Sub
End Class
