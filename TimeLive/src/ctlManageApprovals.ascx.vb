Partial Public Class Employee_Controls_ctlManageApprovals
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    ''' <summary>
    ''' The grid edits the decision only: the approval's other values are kept as they are, and the time
    ''' of the decision is recorded.
    ''' </summary>
    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        Dim row As DataRow = New TimeLiveDataSetTableAdapters.AccountEmployeeTimeEntryApprovalTableAdapter().GetData().FindByTimeSheetApprovalId(e.InputParameters("original_TimeSheetApprovalId"))
        For Each p As Parameter In ObjectDataSource1.UpdateParameters
            e.InputParameters(p.Name) = If(row.IsNull(p.Name), Nothing, row(p.Name))
        Next
        e.InputParameters("ApprovedOn") = Now
    End Sub
End Class
