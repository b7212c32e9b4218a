Partial Public Class Employee_ctlMyProjectsGraphChart
    Inherits System.Web.UI.UserControl

End Class
