Partial Public Class AccountAdmin_Controls_frmAccountRoles
    Inherits System.Web.UI.Page

End Class
