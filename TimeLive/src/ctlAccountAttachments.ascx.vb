''' <summary>
''' The attachments of one expense entry (?AccountExpenseEntryId=): lists, adds (uploads the file
''' under ~/App_Data/Attachments) and deletes them.
''' </summary>
Partial Public Class AccountAdmin_Controls_ctlAccountAttachments
    Inherits System.Web.UI.UserControl

    Protected WithEvents DetailsView1 As Global.System.Web.UI.WebControls.DetailsView
    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource

    Protected Sub ObjectDataSource1_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs) Handles ObjectDataSource1.Inserting
        Dim upload As FileUpload = CType(DetailsView1.FindControl("FileUpload1"), FileUpload)
        If Not upload.HasFile Then
            e.Cancel = True
            Return
        End If
        Dim folder As String = Server.MapPath("~/App_Data/Attachments")
        System.IO.Directory.CreateDirectory(folder)
        Dim localPath As String = System.IO.Path.Combine(folder, Guid.NewGuid.ToString() & "_" & System.IO.Path.GetFileName(upload.FileName))
        upload.SaveAs(localPath)
        e.InputParameters("AttachmentName") = System.IO.Path.GetFileName(upload.FileName)
        e.InputParameters("AttachmentLocalPath") = localPath
        DataSourceUtilities.SetCreatedAndModifiedOn(e.InputParameters)
    End Sub
End Class
