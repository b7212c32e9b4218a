Partial Public Class AccountAdmin_AccountTimeOffTypes
    Inherits System.Web.UI.Page

End Class
