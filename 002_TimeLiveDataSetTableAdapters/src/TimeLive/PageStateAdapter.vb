Namespace TimeLive.PageStateAdapter
    ''' <summary>
    ''' The page adapter that App_Browsers (and ASP.ApplicationBrowserCapabilitiesFactory) attach to every page:
    ''' it keeps view state and control state in the session instead of the page.
    ''' </summary>
    Public Class PageStateAdapter
        Inherits System.Web.UI.Adapters.PageAdapter

        Public Overrides Function GetStatePersister() As PageStatePersister
            Return New SessionPageStatePersister(Me.Page)
        End Function
    End Class
End Namespace
