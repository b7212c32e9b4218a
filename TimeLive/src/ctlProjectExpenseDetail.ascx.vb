' Code-behind for a web user control that wires DropDownList1's SelectedIndexChanged event to a
' handler.
Partial Class Employee_Controls_ctlProjectExpenseDetail
    Inherits System.Web.UI.UserControl

    Protected Sub DropDownList1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownList1.SelectedIndexChanged

    End Sub
End Class
