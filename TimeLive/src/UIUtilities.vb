''' <summary>
''' Page helpers shared by the screens.
''' </summary>
Public Class UIUtilities
    ''' <summary>
    ''' Shows the message in a browser alert once the page has loaded.
    ''' </summary>
    Public Shared Sub ShowMessage(ByVal Message As String, ByVal Page As Page)
        Page.ClientScript.RegisterStartupScript(Page.GetType(), "ShowMessage", "alert('" & HttpUtility.JavaScriptStringEncode(Message) & "');", True)
    End Sub

    ''' <summary>
    ''' Sends the user to the administration home page; the current request still finishes.
    ''' </summary>
    Public Shared Sub RedirectToAdminHomePage()
        HttpContext.Current.Response.Redirect("~/AccountAdmin/AdminMain.aspx", False)
    End Sub
End Class
