Imports System.Web
Partial Public Class Employee_ProjectTaskByCompletedPercentChart
    Inherits System.Web.UI.Page

End Class
