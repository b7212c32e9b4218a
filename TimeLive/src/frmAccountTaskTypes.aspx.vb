Partial Public Class AccountAdmin_AccountTaskTypes
    Inherits System.Web.UI.Page

End Class
