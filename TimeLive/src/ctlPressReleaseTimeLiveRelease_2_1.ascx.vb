Partial Class Home_Controls_ctlPressReleaseTimeLiveRelease_2_1
    Inherits System.Web.UI.UserControl

End Class
