Partial Public Class Employee_AccountEmployeeTimeOffRequestApprovalDetailsReadOnly
    Inherits System.Web.UI.Page

End Class
