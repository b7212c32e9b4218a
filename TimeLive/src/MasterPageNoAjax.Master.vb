Partial Public Class Masters_MasterPageNoAjax
    Inherits System.Web.UI.MasterPage
    
End Class
