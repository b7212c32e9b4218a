Partial Public Class AccountAdmin_Controls_ctlAccountCustomFields
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        e.InputParameters("AccountCustomFieldId") = Guid.NewGuid
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
        SetTypeIds(e)
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        DataSourceUtilities.SetModifiedOn(e.InputParameters)
        SetTypeIds(e)
    End Sub

    ''' <summary>
    ''' The drop-downs give the entity and data type ids as text, the adapter takes Guids; an empty number
    ''' field comes as "", the adapter takes Nothing.
    ''' </summary>
    Private Sub SetTypeIds(ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs)
        e.InputParameters("MasterEntityTypeId") = New Guid(CStr(e.InputParameters("MasterEntityTypeId")))
        e.InputParameters("MasterCustomDataTypeId") = New Guid(CStr(e.InputParameters("MasterCustomDataTypeId")))
        DataSourceUtilities.SetEmptyTextToNothing(e.InputParameters, "MaximumLength", "MinimumValue", "MaximumValue")
    End Sub
End Class
