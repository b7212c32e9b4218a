''' <summary>
''' Code-behind for a page declaring a grid view, an object data source and a server form.
''' </summary>
Public Class GridViewTest
    Inherits System.Web.UI.Page

    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView

    Protected WithEvents dsgv As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
