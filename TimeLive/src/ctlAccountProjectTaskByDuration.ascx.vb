Partial Public Class Employee_Controls_ctlAccountProjectTaskByDuration
    Inherits System.Web.UI.UserControl

End Class
