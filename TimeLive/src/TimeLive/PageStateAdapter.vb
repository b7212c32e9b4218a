Namespace TimeLive.PageStateAdapter
    ''' <summary>
    ''' The page adapter that App_Browsers (and ASP.ApplicationBrowserCapabilitiesFactory) attach to every page:
    ''' it keeps view state and control state in the session instead of the page.
    ''' </summary>
    Public Class PageStateAdapter
        Inherits System.Web.UI.Adapters.PageAdapter

        Public Overrides Function GetStatePersister() As PageStatePersister
            Return New SessionStatePersister(Me.Page)
        End Function
    End Class

    ''' <summary>
    ''' Keeps the page's state in the session under a new key per rendering, and only that key in the page
    ''' (Mono's SessionPageStatePersister is not implemented).
    ''' </summary>
    Public Class SessionStatePersister
        Inherits PageStatePersister

        Private Const KeyField As String = "__SESSIONVIEWSTATE"

        Public Sub New(ByVal page As Page)
            MyBase.New(page)
        End Sub

        Public Overrides Sub Load()
            Dim state As Pair = TryCast(Page.Session(Page.Request.Form(KeyField)), Pair)
            If state IsNot Nothing Then
                ViewState = state.First
                ControlState = state.Second
            End If
        End Sub

        Public Overrides Sub Save()
            Dim key As String = KeyField & Guid.NewGuid().ToString("N")
            Page.Session(key) = New Pair(ViewState, ControlState)
            Page.ClientScript.RegisterHiddenField(KeyField, key)
        End Sub
    End Class

    ''' <summary>
    ''' Gives each request the browser capabilities that App_Browsers makes, with its control adapters. Mono's
    ''' default provider copies only the capabilities, which drops the page adapter; Global sets this one at the start.
    ''' </summary>
    Public Class BrowserCapabilitiesProvider
        Inherits System.Web.Configuration.HttpCapabilitiesProvider

        Public Overrides Function GetBrowserCapabilities(ByVal request As HttpRequest) As HttpBrowserCapabilities
            Return CType(System.Web.Configuration.HttpCapabilitiesBase.GetConfigCapabilities("system.web/browserCaps", request), HttpBrowserCapabilities)
        End Function
    End Class
End Namespace
