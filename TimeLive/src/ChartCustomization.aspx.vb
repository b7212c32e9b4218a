Partial Public Class Employee_ChartCustomization
    Inherits System.Web.UI.Page

End Class
