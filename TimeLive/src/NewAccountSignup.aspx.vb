Imports System.Web.SessionState

Public Partial Class Reports_HostedReports_NewAccountSignup
    Inherits System.Web.UI.Page
    Implements IRequiresSessionState
End Class
