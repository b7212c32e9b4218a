Option Strict On
Option Explicit On

Partial Public Class AccountAdmin_AccountTaxZone
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
