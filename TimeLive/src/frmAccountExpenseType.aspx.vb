Partial Public Class AccountAdmin_AccountExpenseType
    Inherits System.Web.UI.Page

End Class
