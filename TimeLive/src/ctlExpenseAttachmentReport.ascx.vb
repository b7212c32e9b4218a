Partial Public Class WebReport_Reports_Controls_ctlExpenseAttachmentReport
    Inherits System.Web.UI.UserControl

End Class
