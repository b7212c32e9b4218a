' Lets a user choose which of six features are active, keeping one session entry per chosen
' feature. On the first request the checkboxes are set from whichever feature keys already exist
' in the session. On save, at least one box must be checked; then each checked feature's key is
' written, each unchecked one is removed, and the user is redirected. The IsAdmin query-string
' parameter switches the page between admin and non-admin wording and redirect targets. The key
' names must match exactly between the load and save methods.
Imports System.Web
Partial Public Class Employee_DemoFeatureSelection
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Seeding runs only on the first GET, so on a postback the boxes keep what the user posted
        ' instead of being reset from the session.
        If Not IsPostBack Then
            GetSystemFeaturesForDemoLogin()
        End If

        ' Any IsAdmin value, even an empty one, counts as admin mode; without the parameter the
        ' Cancel button is hidden.
        If Request.QueryString("IsAdmin") Is Nothing Then
            btnCancel.Visible = False
        Else
            btnST.Value = "Save"
            spanThankyou.Visible = False
        End If
    End Sub

    Protected Sub btnST_ServerClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnST.ServerClick
        ' If nothing is checked, the session is left untouched and the page stays put with a
        ' message.
        If CheckForAtLeastOneFeatureSelected() Then
            UpdateFeatures()
        Else
            UIUtilities.ShowMessage("You should have atleast one feature selected.", Page)
        End If
    End Sub

    Public Sub UpdateFeatures()
        If chkTimesheet.Checked Then
            ' Session.Add replaces any existing value under the same key, so saving twice leaves a
            ' single entry.
            HttpContext.Current.Session.Add("Timesheet_Feature", "DB17DEB7-51A0-4400-BF3B-9094E01EF038")
        Else
            HttpContext.Current.Session.Remove("Timesheet_Feature")
        End If

        If chkExpense.Checked Then
            HttpContext.Current.Session.Add("Expense_Feature", "537F44E5-EC0F-4DE6-AA29-09450961C5E9")
        Else
            HttpContext.Current.Session.Remove("Expense_Feature")
        End If

        If chkTimeOff.Checked Then
            HttpContext.Current.Session.Add("TimeOff_Feature", "76AAF57E-96A4-4476-94A4-575824E9B9FA")
        Else
            HttpContext.Current.Session.Remove("TimeOff_Feature")
        End If

        If chkBilling.Checked Then
            HttpContext.Current.Session.Add("Billing_Feature", "DEAA2AE5-133D-4C8A-AB0C-B89EAA76116E")
        Else
            HttpContext.Current.Session.Remove("Billing_Feature")
        End If

        If chkProject.Checked Then
            HttpContext.Current.Session.Add("Project_Feature", "27D3A272-D849-4942-9985-7672FB582389")
        Else
            HttpContext.Current.Session.Remove("Project_Feature")
        End If

        If chkAttendance.Checked Then
            HttpContext.Current.Session.Add("Attendance_Feature", "21E65278-AB96-42C6-A332-16CAFBBC669E")
        Else
            HttpContext.Current.Session.Remove("Attendance_Feature")
        End If

        ' Runs on every save, whatever changed, so the session never keeps a PermissionTable from
        ' before the new feature selection.
        HttpContext.Current.Session.Remove("PermissionTable")

        If Request.QueryString("IsAdmin") Is Nothing Then
            ' Passing False lets the current response finish instead of ending the request at this
            ' point.
            Response.Redirect("~/Employee/Default.aspx", False)
        Else
            UIUtilities.RedirectToAdminHomePage()
        End If
    End Sub

    ''' <summary>
    ''' The ElseIf chain stops at the first checked box; with only Attendance checked, it falls
    ''' through to the last branch and returns True.
    ''' </summary>
    Function CheckForAtLeastOneFeatureSelected() As Boolean
        Dim _flag As Boolean

        If chkTimesheet.Checked Then
            _flag = True
        ElseIf chkExpense.Checked Then
            _flag = True
        ElseIf chkTimeOff.Checked Then
            _flag = True
        ElseIf chkBilling.Checked Then
            _flag = True
        ElseIf chkProject.Checked Then
            _flag = True
        ElseIf chkAttendance.Checked Then
            _flag = True
        Else
            _flag = False
        End If

        Return _flag
    End Function

    Public Sub GetSystemFeaturesForDemoLogin()
        Dim _flg As Boolean

        If HttpContext.Current.Session("Timesheet_Feature") IsNot Nothing Then
            chkTimesheet.Checked = True
            _flg = True
        End If
        If HttpContext.Current.Session("Expense_Feature") IsNot Nothing Then
            chkExpense.Checked = True
            _flg = True
        End If
        If HttpContext.Current.Session("TimeOff_Feature") IsNot Nothing Then
            chkTimeOff.Checked = True
            _flg = True
        End If
        If HttpContext.Current.Session("Billing_Feature") IsNot Nothing Then
            chkBilling.Checked = True
            _flg = True
        End If
        If HttpContext.Current.Session("Project_Feature") IsNot Nothing Then
            chkProject.Checked = True
            _flg = True
        End If
        If HttpContext.Current.Session("Attendance_Feature") IsNot Nothing Then
            chkAttendance.Checked = True
            _flg = True
        End If

        ' Fallback for a session with none of the six keys: Timesheet, Expense, TimeOff and
        ' Billing are checked, while Project and Attendance stay unchecked.
        If _flg = False Then
            chkTimesheet.Checked = True
            chkExpense.Checked = True
            chkTimeOff.Checked = True
            chkBilling.Checked = True
        End If

    End Sub

    Protected Sub btnCancel_ServerClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.ServerClick
        UIUtilities.RedirectToAdminHomePage()
    End Sub
End Class
