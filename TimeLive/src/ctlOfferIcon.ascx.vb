Partial Class Home_Controls_ctlOfferIcon
    Inherits System.Web.UI.UserControl

End Class
