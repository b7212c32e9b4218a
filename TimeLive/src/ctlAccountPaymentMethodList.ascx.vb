Partial Public Class AccountAdmin_Controls_ctlAccountPaymentMethodList
    Inherits System.Web.UI.UserControl

End Class
