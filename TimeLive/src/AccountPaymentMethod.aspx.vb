Option Strict Off
Option Explicit On


Partial Public Class AccountAdmin_AccountPaymentMethod
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
