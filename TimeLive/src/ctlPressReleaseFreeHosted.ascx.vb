Partial Class Home_Controls_ctlPressReleaseFreeHosted
    Inherits System.Web.UI.UserControl

End Class
