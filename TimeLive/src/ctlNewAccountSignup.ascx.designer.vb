Option Strict On
Option Explicit On


Partial Public Class Reports_ControlsReports_ctlNewAccountSignup

    Protected WithEvents txtAccountName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents txtFirstName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents txtLastName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents txtEMailAddress As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents txtUsername As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents txtPassword As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents btnSignup As Global.System.Web.UI.WebControls.Button

    Protected WithEvents lblMessage As Global.System.Web.UI.WebControls.Label
End Class
