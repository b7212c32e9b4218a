Option Strict On
Option Explicit On


Partial Public Class Employee_Controls_ctlLoginStatus

    Protected WithEvents lblEmployeeName As Global.System.Web.UI.WebControls.Label

    Protected WithEvents lnkSignOut As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents lnkSignIn As Global.System.Web.UI.WebControls.HyperLink
End Class
