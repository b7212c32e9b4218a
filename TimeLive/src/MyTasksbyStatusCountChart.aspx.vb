Partial Public Class Employee_MyTasksbyStatusCountChart
    Inherits System.Web.UI.Page

End Class
