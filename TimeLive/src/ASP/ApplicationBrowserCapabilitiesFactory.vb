' Sets browser capabilities for ASP.NET requests: default browser processing ignores its flag and
' always runs one step that marks control state as kept in session and maps the framework Page
' type to the named page state adapter type. Custom configuration adds nothing, and matched
' headers come from the base class.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.Web
Imports System.Web.Configuration
Imports System.Collections.Specialized
Imports System.Collections

Namespace ASP
Public Class ApplicationBrowserCapabilitiesFactory
    Inherits BrowserCapabilitiesFactory

    Public Overrides Sub ConfigureCustomCapabilities(ByVal headers As System.Collections.Specialized.NameValueCollection, ByVal browserCaps As System.Web.HttpBrowserCapabilities)
    End Sub

    Protected Overrides Sub DefaultProcessBrowsers(ByVal ignoreApplicationBrowsers As Boolean, ByVal headers As System.Collections.Specialized.NameValueCollection, ByVal browserCaps As System.Web.HttpBrowserCapabilities)
        ' The ignoreApplicationBrowsers flag is not consulted, so the same settings apply whether
        ' or not it is set.
        DefaultrefbrowseridAProcess(headers, browserCaps)
    End Sub

    Private Function DefaultrefbrowseridAProcess(ByVal headers As System.Collections.Specialized.NameValueCollection, ByVal browserCaps As System.Web.HttpBrowserCapabilities) As Boolean
        'Section: Capabilities
        Dim dictionary As IDictionary
        dictionary = browserCaps.Capabilities
        dictionary("requiresControlStateInSession") = "true"

        'Section: Adapters
        browserCaps.Adapters("System.Web.UI.Page, System.Web, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a") = "TimeLive.PageStateAdapter.PageStateAdapter"

        ' The caller discards this result.
        Return True
    End Function

    Protected Overrides Sub PopulateMatchedHeaders(ByVal dictionary As System.Collections.IDictionary)
        MyBase.PopulateMatchedHeaders(dictionary)
    End Sub

End Class
End Namespace
