Partial Public Class AccountAdmin_Default

    '''<summary>
    '''Steuerelement Literal1.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents Literal1 As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Steuerelement Literal2.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents Literal2 As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Steuerelement HyperLinkLocations.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkLocations As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkProjectMilestone.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkProjectMilestone As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkRoles.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkRoles As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkWorkingDays.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkWorkingDays As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkTaskTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkTaskTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLink2.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLink2 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkLocation.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkLocation As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkDepartment.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkDepartment As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkRoles.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkRoles As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkWorkingDays.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkWorkingDays As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkTaskTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkTaskTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLink3.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLink3 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkBillingTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkBillingTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkAbsenceType.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkAbsenceType As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkProjectTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkProjectTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLink1.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLink1 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperlinkAccountPreferences.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperlinkAccountPreferences As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkBillingTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkBillingTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkAbsenceType.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkAbsenceType As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperLinkProjectTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperLinkProjectTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkStatusTypes.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkStatusTypes As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkAccountPreferences.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkAccountPreferences As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkExpenseType.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkExpenseType As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLinkExpense.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLinkExpense As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLink4.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLink4 As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkAccountExpenseType.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkAccountExpenseType As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement TextHyperlinkAccountExpense.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents TextHyperlinkAccountExpense As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Steuerelement HyperLink5.
    '''</summary>
    '''<remarks>
    '''Automatisch generiertes Feld.
    '''Zum Modifizieren verschieben Sie die Felddeklaration aus der Designer-Datei in die Code-Behind-Datei.
    '''</remarks>
    Protected WithEvents HyperLink5 As Global.System.Web.UI.WebControls.HyperLink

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
