' Lists records in a grid with a checkbox per row and saves the checked state as employee–project
' links for the employee named in the query string. GridView1_DataBound shows the Update button
' and wires the select-all checkbox. UpdateEmployeeProject writes the changes for the current
' page. It runs before each page change and when Update is clicked; only the click then redirects.
#Region " Imports "
Imports System.Web.UI
Imports System.Web.UI.WebControls

#End Region
Partial Class Employee_Controls_ctlAccountEmployeeProject
    Inherits System.Web.UI.UserControl
    ''' <summary>
    ''' Starts False on each request and only Update_Click sets it, so a save made while paging
    ''' never redirects.
    ''' </summary>
    Dim IsEmployeeUpdate As Boolean

#Region "Event Procedures"

#Region "Page Events"

    Protected Sub GridView1_DataBound(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The Update button is shown only when the current page has rows.
        If GridView1.Rows.Count <> 0 Then
            Update.Visible = True
        Else
            Update.Visible = False
        End If


        Dim cbSelectAll As CheckBox
        ' HeaderRow is only read when rows were bound, so the select-all wiring is skipped for an
        ' empty grid.
        If GridView1.Rows.Count <> 0 Then
            cbSelectAll = CType(GridView1.HeaderRow.FindControl("chkCheckAll"), CheckBox)
            cbSelectAll.Attributes("onclick") = "ChangeAllCheckBoxStates(this.checked);"
            ' register the Checkbox IDs in an array
            For Each row As GridViewRow In GridView1.Rows

                Dim chk As CheckBox = CType(row.FindControl("chkselect"), CheckBox)
                ' Adds one entry per row on the current page to the client-side array CheckBoxIDs.
                ScriptManager.RegisterArrayDeclaration(Me, "CheckBoxIDs", "'" & chk.ClientID & "'")
            Next
        End If
    End Sub
    Protected Sub GridView1_RowDataBound(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewRowEventArgs)

    End Sub
    Protected Sub GridView1_PageIndexChanging( _
         ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewPageEventArgs) _
         Handles GridView1.PageIndexChanging

        ' Saves the checkbox state of the page being left before the index changes, because only
        ' the current page's rows can be read.
        UpdateEmployeeProject()
        GridView1.PageIndex = e.NewPageIndex
    End Sub
    Protected Sub GridView1_RowUpdating(ByVal sender As Object, _
         ByVal e As System.Web.UI.WebControls.GridViewUpdateEventArgs) _
         Handles GridView1.RowUpdating
    End Sub
    Protected Sub dsAccountProjectEmployee_Inserting(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ObjectDataSourceMethodEventArgs)

    End Sub
    Public Sub ShowNotFoundMessage()

    End Sub
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        AccountPagePermissionBLL.SetPagePermissionForGridViewAndButton(152, GridView1, Update)
        If IsPostBack Then

        End If
    End Sub
#End Region
#End Region
    Protected Sub Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Update.Click
        IsEmployeeUpdate = True
        UpdateEmployeeProject()
    End Sub
    Public Sub UpdateEmployeeProject()
        Dim AccountProjectEmployeemgr As New AccountProjectEmployeeBLL
        For Each gr As GridViewRow In GridView1.Rows
            ' The second data key is an existing link id, or DBNull when there is none. A checked
            ' row without a link adds one, using the first key as the project id. An unchecked row
            ' with a link deletes it. Any other row is left as it is.
            If (CType(gr.FindControl("chkSelect"), CheckBox)).Checked And IsDBNull(GridView1.DataKeys(gr.RowIndex).Values(1)) Then

                AccountProjectEmployeemgr.AddAccountProjectEmployee(DBUtilities.GetSessionAccountId, CInt(GridView1.DataKeys(gr.RowIndex).Values(0)), CInt(Request.QueryString("AccountEmployeeId")), 0, 0)

            ElseIf Not (CType(gr.FindControl("chkSelect"), CheckBox)).Checked And Not IsDBNull(GridView1.DataKeys(gr.RowIndex).Values(1)) Then
                AccountProjectEmployeemgr.DeleteAccountProjectEmployeeId(CInt(GridView1.DataKeys(gr.RowIndex).Values(1)))

            End If

        Next
        If IsEmployeeUpdate Then
            ' Passing False ends the response without aborting the current thread.
            Response.Redirect("~/AccountAdmin/frmAccountEmployees.aspx", False)
        End If


    End Sub
End Class
