''' <summary>
''' Shows the account and disables it: the account, its employees (whose e-mail address and user name get the
''' account id appended, so that they can sign up again) and its e-mail notifications; then signs out.
''' </summary>
Partial Public Class AccountAdmin_Controls_ctlAccountDisableList
    Inherits System.Web.UI.UserControl

    Protected WithEvents btnDisable As Global.System.Web.UI.WebControls.Button

    Protected Sub btnDisable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisable.Click
        Dim AccountId As Integer = DBUtilities.GetSessionAccountId
        Call New TimeLiveDataSetTableAdapters.AccountTableAdapter().UpdateIsDisabledForAccountDisable(AccountId)
        Dim Employees As New AccountEmployeeTableAdapters.AccountEmployeeTableAdapter
        Employees.UpdateIsDisabledForAccountDisable(AccountId)
        Employees.UpdateEmailAddressAndUserNameWithAccountIdForDisabledAccount(AccountId)
        Call New TimeLiveDataSetTableAdapters.AccountEMailNotificationPreferenceTableAdapter().UpdateEnableForAccountDisable(AccountId)
        FormsAuthentication.SignOut()
        Session.Abandon()
        FormsAuthentication.RedirectToLoginPage()
    End Sub
End Class
