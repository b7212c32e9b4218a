Partial Public Class Employee_Controls_ctlProjectExpenseDetail

    '''<summary>
    '''Label2 Steuerelement.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Ändern des Felds, verschieben Sie die Feldeinleitung aus der Designerdatei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''DropDownList1 Steuerelement.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Ändern des Felds, verschieben Sie die Feldeinleitung aus der Designerdatei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents DropDownList1 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''PPGVU Steuerelement.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Ändern des Felds, verschieben Sie die Feldeinleitung aus der Designerdatei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents PPGVU As Global.ControlExtenders.GridView

    '''<summary>
    '''dsAccountProjectObjectGridView Steuerelement.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Ändern des Felds, verschieben Sie die Feldeinleitung aus der Designerdatei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents dsAccountProjectObjectGridView As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''dsAccountProjectObject Steuerelement.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Ändern des Felds, verschieben Sie die Feldeinleitung aus der Designerdatei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents dsAccountProjectObject As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''Eigenschaft "Profile", die eine satz- bzw. seitenübergreifend typisierte DefaultProfile-Objekt bereitstellt.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''Eigenschaft "ApplicationInstance", die eine satz- bzw. seitenübergreifend typisierte global_asax-Klasse bereitstellt.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property
End Class
