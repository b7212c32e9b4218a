Partial Public Class AccountAdmin_AccountPagePermission
    Inherits System.Web.UI.Page

End Class
