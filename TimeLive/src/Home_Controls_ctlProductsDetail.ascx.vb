Partial Public Class Home_Controls_ctlProductsDetail
    Inherits System.Web.UI.UserControl

End Class
