Partial Public Class AccountAdmin_AccountCustomField
    Inherits System.Web.UI.Page

End Class
