' On first load, switches the account form's inner FormView to edit mode and binds it, so
' preferences open ready to edit.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports System.Web.UI.WebControls

Partial Public Class AccountAdmin_AccountPreferences
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load


        ' Skipped on postbacks so the form keeps the user's posted values instead of rebinding.
        If IsPostBack = False Then
            Dim FV As FormView = CType(Ctlaccountform1.FindControl("FormView1"), FormView)
            FV.ChangeMode(FormViewMode.Edit)
            FV.DataBind()
        End If

    End Sub

End Class
