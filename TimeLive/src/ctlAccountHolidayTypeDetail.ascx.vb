''' <summary>
''' One holiday type (?AccountHolidayTypeId=, or a new one without it) and its holidays.
''' </summary>
Partial Public Class AccountAdmin_Controls_ctlAccountHolidayTypeDetail
    Inherits System.Web.UI.UserControl

    Protected WithEvents FormView1 As Global.System.Web.UI.WebControls.FormView
    Protected WithEvents PanelHolidays As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource
    Protected WithEvents ObjectDataSource2 As Global.System.Web.UI.WebControls.ObjectDataSource

    Private NewAccountHolidayTypeId As Guid

    Protected Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Init
        If String.IsNullOrEmpty(Request.QueryString("AccountHolidayTypeId")) Then
            FormView1.DefaultMode = FormViewMode.Insert
            PanelHolidays.Visible = False
        End If
    End Sub

    ''' <summary>The query string and hidden fields give ids as text; the adapters take Guids.</summary>
    Private Shared Function ToGuid(ByVal value As Object) As Object
        If value Is Nothing OrElse value.ToString() = "" Then Return Nothing
        Return New Guid(value.ToString())
    End Function

    Protected Sub ObjectDataSource_Selecting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceSelectingEventArgs) Handles ObjectDataSource1.Selecting, ObjectDataSource2.Selecting
        e.InputParameters("AccountHolidayTypeId") = ToGuid(e.InputParameters("AccountHolidayTypeId"))
        e.Cancel = e.InputParameters("AccountHolidayTypeId") Is Nothing
    End Sub

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        NewAccountHolidayTypeId = Guid.NewGuid
        e.InputParameters("AccountHolidayTypeId") = NewAccountHolidayTypeId
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource1_Inserted(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceStatusEventArgs) Handles ObjectDataSource1.Inserted
        If e.Exception Is Nothing Then
            Response.Redirect(Request.Url.AbsolutePath & "?AccountHolidayTypeId=" & NewAccountHolidayTypeId.ToString(), False)
        End If
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        e.InputParameters("MasterHolidayTypeId") = ToGuid(e.InputParameters("MasterHolidayTypeId"))
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource2_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource2.Inserting
        e.InputParameters("AccountHolidayTypeDetailId") = Guid.NewGuid
        e.InputParameters("AccountHolidayTypeId") = ToGuid(e.InputParameters("AccountHolidayTypeId"))
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters, "HolidayDate")
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub

    Protected Sub ObjectDataSource2_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource2.Updating
        e.InputParameters("AccountHolidayTypeId") = ToGuid(e.InputParameters("AccountHolidayTypeId"))
        e.InputParameters("MasterHolidayTypeDetailId") = ToGuid(e.InputParameters("MasterHolidayTypeDetailId"))
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters, "HolidayDate")
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
    End Sub
End Class
