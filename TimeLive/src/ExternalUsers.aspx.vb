Partial Public Class AccountAdmin_ExternalUsers
    Inherits System.Web.UI.Page

End Class
