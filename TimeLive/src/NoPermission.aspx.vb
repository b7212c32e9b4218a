''' <summary>
''' Where the masters send a user whose role has no rights to the page they opened.
''' </summary>
Partial Public Class Employee_NoPermission
    Inherits System.Web.UI.Page

End Class
