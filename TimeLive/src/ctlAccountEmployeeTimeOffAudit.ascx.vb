Partial Public Class Employee_Controls_ctlAccountEmployeeTimeOffAudit
    Inherits System.Web.UI.UserControl

End Class
