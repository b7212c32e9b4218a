''' <summary>
''' The employee home, where signing in leads (forms defaultUrl).
''' </summary>
Partial Public Class Employee_Default
    Inherits System.Web.UI.Page

End Class
