' Sends every load of this page on to AdminMain.aspx, letting the request finish normally rather
' than ending the response immediately.
Partial Public Class AccountAdmin_Default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Response.Redirect("AdminMain.aspx", False)
    End Sub

End Class
