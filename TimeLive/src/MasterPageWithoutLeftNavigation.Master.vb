Partial Public Class MasterPageWithoutLeftNavigation
    Inherits System.Web.UI.MasterPage


End Class
