Partial Public Class Employee_Controls_ctlProjectTaskCount
    Inherits System.Web.UI.UserControl

End Class
