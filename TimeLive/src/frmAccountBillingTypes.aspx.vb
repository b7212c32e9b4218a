Partial Public Class AccountAdmin_frmAccountBillingTypes
    Inherits System.Web.UI.Page

End Class
