Partial Public Class AccountAdmin_Controls_ctlAccountCustomFields
    Inherits System.Web.UI.UserControl

    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        e.InputParameters("AccountCustomFieldId") = Guid.NewGuid
        e.InputParameters("CreatedOn") = Now
        e.InputParameters("ModifiedOn") = Now
        SetTypeIds(e)
    End Sub

    Protected Sub ObjectDataSource1_Updating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Updating
        e.InputParameters("ModifiedOn") = Now
        SetTypeIds(e)
    End Sub

    ''' <summary>
    ''' The drop-downs give the entity and data type ids as text, the adapter takes Guids; an empty number
    ''' field comes as "", the adapter takes Nothing.
    ''' </summary>
    Private Sub SetTypeIds(ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs)
        e.InputParameters("MasterEntityTypeId") = New Guid(CStr(e.InputParameters("MasterEntityTypeId")))
        e.InputParameters("MasterCustomDataTypeId") = New Guid(CStr(e.InputParameters("MasterCustomDataTypeId")))
        For Each key As String In New String() {"MaximumLength", "MinimumValue", "MaximumValue"}
            If CStr(e.InputParameters(key)) = "" Then e.InputParameters(key) = Nothing
        Next
    End Sub
End Class
