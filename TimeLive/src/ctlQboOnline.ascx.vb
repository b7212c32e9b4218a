Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Public Class QBO_Controls_ctlQboOnline
    Inherits System.Web.UI.UserControl

End Class
