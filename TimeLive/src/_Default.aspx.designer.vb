Option Strict On
Option Explicit On


Partial Public Class _Default

    Protected WithEvents txtUsername As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents txtPassword As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents btnLogin As Global.System.Web.UI.WebControls.Button

    Protected WithEvents lblMessage As Global.System.Web.UI.WebControls.Label
End Class
