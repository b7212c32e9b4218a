Partial Public Class AccountAdmin_frmAccountBillingTypes

    '''<summary>
    '''Steuerelement CtlAccountBillingTypeList1.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents CtlAccountBillingTypeList1 As Global.AccountAdmin_Controls_ctlAccountBillingTypes

    '''<summary>
    '''Die Eigenschaft Profile ist ein DefaultProfile, das vom ProfileCommon-Objekt abgeleitet wird.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(CType(Me.Context, System.Web.HttpContext).Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''Die Eigenschaft ApplicationInstance liefert die Anwendungsinstanz als Global_asax.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(CType(Me.Context, System.Web.HttpContext).ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property
End Class
