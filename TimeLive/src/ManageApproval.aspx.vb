Partial Public Class Employee_ManageApproval
    Inherits System.Web.UI.Page

End Class
