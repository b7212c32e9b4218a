Namespace TimeLive
    ''' <summary>
    ''' The account's preferences in FormView1 (AccountAdmin/Controls/ctlAccountForm.ascx).
    ''' </summary>
    Partial Public Class ctlAccountForm
        Inherits System.Web.UI.UserControl

        Protected WithEvents FormView1 As Global.System.Web.UI.WebControls.FormView

        ''' <summary>
        ''' The form edits some of the preferences; the adapter's Update takes them all, so the others
        ''' keep their stored values. The row is the session account's (FormView1 has no DataKeyNames:
        ''' Mono's FormView keeps the key columns of its first binding, and the page binds twice).
        ''' </summary>
        Protected Sub FormView1_ItemUpdating(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.FormViewUpdateEventArgs) Handles FormView1.ItemUpdating
            Dim row As DataRow = New AccountPreferencesTableAdapters.AccountPreferencesTableAdapter().GetData().Select("AccountId = " & DBUtilities.GetSessionAccountId)(0)
            e.NewValues("Original_AccountPreferencesId") = row("AccountPreferencesId")
            For Each column As DataColumn In row.Table.Columns
                If "".Equals(e.NewValues(column.ColumnName)) Then
                    ' An empty box is no value (Mono's ObjectDataSource passes "" on to a number).
                    e.NewValues(column.ColumnName) = Nothing
                ElseIf Not e.NewValues.Contains(column.ColumnName) And column.ColumnName <> "AccountPreferencesId" Then
                    e.NewValues(column.ColumnName) = If(row.IsNull(column), Nothing, row(column))
                End If
            Next
        End Sub
    End Class
End Namespace
