Option Strict On
Option Explicit On

Partial Public Class Employee_frmAccountWorkingDay
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
