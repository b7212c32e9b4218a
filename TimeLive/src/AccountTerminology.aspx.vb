Option Strict On
Option Explicit On

Partial Public Class AccountAdmin_AccountTerminology
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
