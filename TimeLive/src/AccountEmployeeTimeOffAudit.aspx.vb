Partial Public Class Employee_AccountEmployeeTimeOffAudit
    Inherits System.Web.UI.Page

End Class
