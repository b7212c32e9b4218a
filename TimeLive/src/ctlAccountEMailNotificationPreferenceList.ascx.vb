Partial Public Class AccountAdmin_Controls_ctlAccountEMailNotificationPreferenceList
    Inherits System.Web.UI.UserControl

End Class
