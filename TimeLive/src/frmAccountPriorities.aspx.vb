Partial Public Class AccountAdmin_AccountPriorities
    Inherits System.Web.UI.Page

End Class
