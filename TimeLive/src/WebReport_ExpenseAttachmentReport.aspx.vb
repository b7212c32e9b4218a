Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class WebReport_ExpenseAttachmentReport
    Inherits System.Web.UI.Page

End Class
