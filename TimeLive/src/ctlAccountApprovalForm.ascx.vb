Partial Public Class AccountAdmin_Controls_ctlAccountApprovalForm
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource
    Protected WithEvents ObjectDataSource2 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        ' An empty field comes as ""; the adapter takes Nothing for no master type.
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters, "MasterAccountApprovalTypeId")
    End Sub

    Protected Sub ObjectDataSource2_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource2.Inserting
        ' An empty field comes as ""; the adapter takes Nothing for no employee and a number for the sequence.
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters, "AccountEmployeeId")
        If CStr(e.InputParameters("ApprovalPathSequence")) = "" Then e.InputParameters("ApprovalPathSequence") = 1
    End Sub
End Class
