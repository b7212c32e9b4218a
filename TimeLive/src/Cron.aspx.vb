''' <summary>
''' Code-behind for a page holding only a server form.
''' </summary>
Public Class Cron
    Inherits System.Web.UI.Page

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
