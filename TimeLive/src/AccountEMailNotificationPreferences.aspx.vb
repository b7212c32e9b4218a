Option Strict Off
Option Explicit On


Partial Public Class AccountAdmin_AccountEMailNotificationPreferences
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
