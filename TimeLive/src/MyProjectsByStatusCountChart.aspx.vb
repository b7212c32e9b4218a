Partial Public Class Employee_MyProjectsByStatusCountChart
    Inherits System.Web.UI.Page

End Class
