Partial Class WebReport_RuntimeReport_ReportControlTest
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
