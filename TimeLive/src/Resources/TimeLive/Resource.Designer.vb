Namespace Resources.TimeLive
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Partial Public Class Resource

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub

    '<summary>
    '  Returns the cached ResourceManager instance used by this class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources.TimeLive.Resource", GetType(Resource).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '<summary>
    '  Overrides the current thread's CurrentUICulture property for all
    '  resource lookups using this strongly typed resource class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Public Shared ReadOnly Property _Bracket() As String
        Get
            Return ResourceManager.GetString("]", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property __The__b_Task_Name_b__field_is_mandatory_() As String
        Get
            Return ResourceManager.GetString("* The <b>Task Name<b> field is mandatory.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _100__satisfaction_guaranteed_or_your_money_back() As String
        Get
            Return ResourceManager.GetString("100% satisfaction guaranteed or your money back", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _24x7_Customer_Support() As String
        Get
            Return ResourceManager.GetString("24x7 Customer Support", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _30_Day_Money_Back_Guarantee() As String
        Get
            Return ResourceManager.GetString("30 Day Money Back Guarantee", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _All_() As String
        Get
            Return ResourceManager.GetString("<All>", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _Disabling_account_will_stop_any_activities_in_your_TimeLive_account__Your_employee_will_not_be_able_to_login_in_TimeLive_() As String
        Get
            Return ResourceManager.GetString("*Disabling account will stop any activities in your TimeLive account. Your employee will not be able to login in TimeLive.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _Invalid_username_or_password() As String
        Get
            Return ResourceManager.GetString("*Invalid username or password", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _None_() As String
        Get
            Return ResourceManager.GetString("<None>", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property _RootLevel_() As String
        Get
            Return ResourceManager.GetString("<RootLevel>", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence() As String
        Get
            Return ResourceManager.GetString("Absence", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_() As String
        Get
            Return ResourceManager.GetString("Absence:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Description() As String
        Get
            Return ResourceManager.GetString("Absence Description", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Description_() As String
        Get
            Return ResourceManager.GetString("Absence Description:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Summary_Report() As String
        Get
            Return ResourceManager.GetString("Absence Summary Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Type() As String
        Get
            Return ResourceManager.GetString("Absence Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Type_Information() As String
        Get
            Return ResourceManager.GetString("Absence Type Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Type_List() As String
        Get
            Return ResourceManager.GetString("Absence Type List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absence_Types() As String
        Get
            Return ResourceManager.GetString("Absence Types", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Absent() As String
        Get
            Return ResourceManager.GetString("Absent", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Access_Allowed_From_IP_() As String
        Get
            Return ResourceManager.GetString("Access Allowed From IP:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account() As String
        Get
            Return ResourceManager.GetString("Account", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Disable() As String
        Get
            Return ResourceManager.GetString("Account Disable", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Employee_Timesheet_Submission_Status_Report() As String
        Get
            Return ResourceManager.GetString("Account Employee Timesheet Submission Status Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Expiry() As String
        Get
            Return ResourceManager.GetString("Account Expiry", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Id() As String
        Get
            Return ResourceManager.GetString("Account Id", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Information__Organization_Information_() As String
        Get
            Return ResourceManager.GetString("Account Information (Organization Information)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Invoice_Form() As String
        Get
            Return ResourceManager.GetString("Account Invoice Form", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Location() As String
        Get
            Return ResourceManager.GetString("Account Location", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Login() As String
        Get
            Return ResourceManager.GetString("Account Login", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Name() As String
        Get
            Return ResourceManager.GetString("Account Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Priority() As String
        Get
            Return ResourceManager.GetString("Account Priority", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Setup() As String
        Get
            Return ResourceManager.GetString("Account Setup", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Time_Expense_Billing() As String
        Get
            Return ResourceManager.GetString("Account Time Expense Billing", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Time_Expense_Billing_Information() As String
        Get
            Return ResourceManager.GetString("Account Time Expense Billing Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Account_Type_Id() As String
        Get
            Return ResourceManager.GetString("Account Type Id", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Activate() As String
        Get
            Return ResourceManager.GetString("Activate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Activation_Failed() As String
        Get
            Return ResourceManager.GetString("Activation Failed", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Activation_text() As String
        Get
            Return ResourceManager.GetString("Activation_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Active() As String
        Get
            Return ResourceManager.GetString("Active", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Active_Status_() As String
        Get
            Return ResourceManager.GetString("Active Status:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Activities() As String
        Get
            Return ResourceManager.GetString("Activities", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Activity_Code() As String
        Get
            Return ResourceManager.GetString("Activity Code", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Activity_Name() As String
        Get
            Return ResourceManager.GetString("Activity Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Actual_Amount() As String
        Get
            Return ResourceManager.GetString("Actual Amount", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Actual_Amount__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Actual Amount (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Actual_Billing_Rate() As String
        Get
            Return ResourceManager.GetString("Actual Billing Rate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Actual_Cost__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Actual Cost (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Actual_Hours() As String
        Get
            Return ResourceManager.GetString("Actual Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Actual_Time() As String
        Get
            Return ResourceManager.GetString("Actual Time", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add() As String
        Get
            Return ResourceManager.GetString("Add", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Client() As String
        Get
            Return ResourceManager.GetString("Add Client", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Custom_Field() As String
        Get
            Return ResourceManager.GetString("Add Custom Field", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Employee() As String
        Get
            Return ResourceManager.GetString("Add Employee", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Employee_in_Project() As String
        Get
            Return ResourceManager.GetString("Add Employee in Project", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Employee_in_Task() As String
        Get
            Return ResourceManager.GetString("Add Employee in Task", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Employees_in_Project() As String
        Get
            Return ResourceManager.GetString("Add Employees in Project", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Employees_in_Task() As String
        Get
            Return ResourceManager.GetString("Add Employees in Task", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_New_Expense_Sheet() As String
        Get
            Return ResourceManager.GetString("Add New Expense Sheet", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_New_Report() As String
        Get
            Return ResourceManager.GetString("Add New Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Project() As String
        Get
            Return ResourceManager.GetString("Add Project", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Selected() As String
        Get
            Return ResourceManager.GetString("Add Selected", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Selected_Employee() As String
        Get
            Return ResourceManager.GetString("Add Selected Employee", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Selected_Employees() As String
        Get
            Return ResourceManager.GetString("Add Selected Employees", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Task() As String
        Get
            Return ResourceManager.GetString("Add Task", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_text() As String
        Get
            Return ResourceManager.GetString("Add_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Time_Off_Request() As String
        Get
            Return ResourceManager.GetString("Add Time Off Request", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_Users_in_Project() As String
        Get
            Return ResourceManager.GetString("Add Users in Project", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Add_View() As String
        Get
            Return ResourceManager.GetString("Add View", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Additional_Hours() As String
        Get
            Return ResourceManager.GetString("Additional Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Address_Line_1_() As String
        Get
            Return ResourceManager.GetString("Address Line 1:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Address_Line_2_() As String
        Get
            Return ResourceManager.GetString("Address Line 2:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Address1() As String
        Get
            Return ResourceManager.GetString("Address1", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Address1_() As String
        Get
            Return ResourceManager.GetString("Address1:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Address2() As String
        Get
            Return ResourceManager.GetString("Address2", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Address2_() As String
        Get
            Return ResourceManager.GetString("Address2:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Admin_Options() As String
        Get
            Return ResourceManager.GetString("Admin Options", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Admin_Pages() As String
        Get
            Return ResourceManager.GetString("Admin Pages", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Admin_Reports() As String
        Get
            Return ResourceManager.GetString("Admin Reports", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Administration() As String
        Get
            Return ResourceManager.GetString("Administration", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Administrator() As String
        Get
            Return ResourceManager.GetString("Administrator", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Administrator___Project_Reports() As String
        Get
            Return ResourceManager.GetString("Administrator / Project Reports", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Administrator_Password_() As String
        Get
            Return ResourceManager.GetString("Administrator Password:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Administrator_Username_() As String
        Get
            Return ResourceManager.GetString("Administrator Username:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Advance() As String
        Get
            Return ResourceManager.GetString("Advance", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Advance_Options() As String
        Get
            Return ResourceManager.GetString("Advance Options", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Advanced() As String
        Get
            Return ResourceManager.GetString("Advanced", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Air() As String
        Get
            Return ResourceManager.GetString("Air", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Air_Travel() As String
        Get
            Return ResourceManager.GetString("Air Travel", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Airport_Tax() As String
        Get
            Return ResourceManager.GetString("Airport Tax", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Airport_Tax_() As String
        Get
            Return ResourceManager.GetString("Airport Tax:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Airport_Tax__() As String
        Get
            Return ResourceManager.GetString("Airport Tax :", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All() As String
        Get
            Return ResourceManager.GetString("All", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Client_Report() As String
        Get
            Return ResourceManager.GetString("All Client Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Clients_of_Organization() As String
        Get
            Return ResourceManager.GetString("All Clients of Organization", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Clients_Report() As String
        Get
            Return ResourceManager.GetString("All Clients Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Department_Report() As String
        Get
            Return ResourceManager.GetString("All Department Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Departments_of_Organization() As String
        Get
            Return ResourceManager.GetString("All Departments of Organization", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Departments_Report() As String
        Get
            Return ResourceManager.GetString("All Departments Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Employee_Task_() As String
        Get
            Return ResourceManager.GetString("All Employee Task:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Employees_Of_Organization() As String
        Get
            Return ResourceManager.GetString("All Employees Of Organization", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Employees_Report() As String
        Get
            Return ResourceManager.GetString("All Employees Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Expenses() As String
        Get
            Return ResourceManager.GetString("All Expenses", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_External_User_Report() As String
        Get
            Return ResourceManager.GetString("All External User Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_External_Users_Report() As String
        Get
            Return ResourceManager.GetString("All External Users Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Location_Report() As String
        Get
            Return ResourceManager.GetString("All Location Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Locations_Report() As String
        Get
            Return ResourceManager.GetString("All Locations Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Open_Expenses() As String
        Get
            Return ResourceManager.GetString("All Open Expenses", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Project_Task_() As String
        Get
            Return ResourceManager.GetString("All Project Task:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Projects_of_Organization() As String
        Get
            Return ResourceManager.GetString("All Projects of Organization", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property All_Projects_Report() As String
        Get
            Return ResourceManager.GetString("All Projects Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_All() As String
        Get
            Return ResourceManager.GetString("Allow All", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_Customization() As String
        Get
            Return ResourceManager.GetString("Allow Customization", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_Own_Approval() As String
        Get
            Return ResourceManager.GetString("Allow Own Approval", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_Own_Project() As String
        Get
            Return ResourceManager.GetString("Allow Own Project", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_Own_Report() As String
        Get
            Return ResourceManager.GetString("Allow Own Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_Own_Sub_Ordinates() As String
        Get
            Return ResourceManager.GetString("Allow Own Sub-Ordinates", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Allow_Own_Team() As String
        Get
            Return ResourceManager.GetString("Allow Own Team", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Alls() As String
        Get
            Return ResourceManager.GetString("Alls", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property American_Express() As String
        Get
            Return ResourceManager.GetString("American Express", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Amount() As String
        Get
            Return ResourceManager.GetString("Amount", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Amount_() As String
        Get
            Return ResourceManager.GetString("Amount:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Amount__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Amount (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Application_Preference() As String
        Get
            Return ResourceManager.GetString("Application Preference", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Application_Preferences() As String
        Get
            Return ResourceManager.GetString("Application Preferences", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Application_Setup() As String
        Get
            Return ResourceManager.GetString("Application Setup", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Apply() As String
        Get
            Return ResourceManager.GetString("Apply", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Date() As String
        Get
            Return ResourceManager.GetString("Approval Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Not_Required() As String
        Get
            Return ResourceManager.GetString("Approval Not Required", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Path() As String
        Get
            Return ResourceManager.GetString("Approval Path", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Sequence() As String
        Get
            Return ResourceManager.GetString("Approval Sequence", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Status() As String
        Get
            Return ResourceManager.GetString("Approval Status", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Status_() As String
        Get
            Return ResourceManager.GetString("Approval Status:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Type() As String
        Get
            Return ResourceManager.GetString("Approval Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Type_() As String
        Get
            Return ResourceManager.GetString("Approval Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Type_List() As String
        Get
            Return ResourceManager.GetString("Approval Type List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Type_Name() As String
        Get
            Return ResourceManager.GetString("Approval Type Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Type_Name_() As String
        Get
            Return ResourceManager.GetString("Approval Type Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approval_Types() As String
        Get
            Return ResourceManager.GetString("Approval Types", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approvals() As String
        Get
            Return ResourceManager.GetString("Approvals", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved() As String
        Get
            Return ResourceManager.GetString("Approved", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_() As String
        Get
            Return ResourceManager.GetString("Approved:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_By_() As String
        Get
            Return ResourceManager.GetString("Approved By:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_By__() As String
        Get
            Return ResourceManager.GetString("Approved By :", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_By_Employee_Name() As String
        Get
            Return ResourceManager.GetString("Approved By Employee Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_Date() As String
        Get
            Return ResourceManager.GetString("Approved Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_On() As String
        Get
            Return ResourceManager.GetString("Approved On", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_On__() As String
        Get
            Return ResourceManager.GetString("Approved On :", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approved_Status_() As String
        Get
            Return ResourceManager.GetString("Approved Status:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approver_Comments() As String
        Get
            Return ResourceManager.GetString("Approver Comments", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approver_Email_Address() As String
        Get
            Return ResourceManager.GetString("Approver Email Address", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approver_Name() As String
        Get
            Return ResourceManager.GetString("Approver Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approver_s_Comments() As String
        Get
            Return ResourceManager.GetString("Approver's Comments", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Approver_Type() As String
        Get
            Return ResourceManager.GetString("Approver Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Apprvoed_Hours() As String
        Get
            Return ResourceManager.GetString("Apprvoed Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Archive() As String
        Get
            Return ResourceManager.GetString("Archive", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Assign_To() As String
        Get
            Return ResourceManager.GetString("Assign To", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Assigned_By() As String
        Get
            Return ResourceManager.GetString("Assigned By", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Assigned_To() As String
        Get
            Return ResourceManager.GetString("Assigned To", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Assigned_To_() As String
        Get
            Return ResourceManager.GetString("Assigned To:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment() As String
        Get
            Return ResourceManager.GetString("Attachment", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment_Add_Notification() As String
        Get
            Return ResourceManager.GetString("Attachment Add Notification", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment_Information() As String
        Get
            Return ResourceManager.GetString("Attachment Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment_List() As String
        Get
            Return ResourceManager.GetString("Attachment List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment_Name() As String
        Get
            Return ResourceManager.GetString("Attachment Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment_Name_() As String
        Get
            Return ResourceManager.GetString("Attachment Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attachments() As String
        Get
            Return ResourceManager.GetString("Attachments", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attendance() As String
        Get
            Return ResourceManager.GetString("Attendance", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attendance_Approval_Type_() As String
        Get
            Return ResourceManager.GetString("Attendance Approval Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attendance_Date() As String
        Get
            Return ResourceManager.GetString("Attendance Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Attendance_Detail_Report() As String
        Get
            Return ResourceManager.GetString("Attendance Detail Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property AttendanceDate() As String
        Get
            Return ResourceManager.GetString("AttendanceDate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property AttendanceDetailReport() As String
        Get
            Return ResourceManager.GetString("AttendanceDetailReport", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Audit() As String
        Get
            Return ResourceManager.GetString("Audit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Audit_Action() As String
        Get
            Return ResourceManager.GetString("Audit Action", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Audit_Period_Type() As String
        Get
            Return ResourceManager.GetString("Audit Period Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Audit_Source() As String
        Get
            Return ResourceManager.GetString("Audit Source", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Audit_Trail() As String
        Get
            Return ResourceManager.GetString("Audit Trail", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Audit_Trial() As String
        Get
            Return ResourceManager.GetString("Audit Trial", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Australia__Dollars() As String
        Get
            Return ResourceManager.GetString("Australia, Dollars", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Authentication_Setting() As String
        Get
            Return ResourceManager.GetString("Authentication Setting", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Auto() As String
        Get
            Return ResourceManager.GetString("Auto", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Auto_Rental() As String
        Get
            Return ResourceManager.GetString("Auto Rental", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Available() As String
        Get
            Return ResourceManager.GetString("Available", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Available_Hours() As String
        Get
            Return ResourceManager.GetString("Available Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Avialable_Hours() As String
        Get
            Return ResourceManager.GetString("Avialable Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Back_text() As String
        Get
            Return ResourceManager.GetString("Back_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Base_Currency() As String
        Get
            Return ResourceManager.GetString("Base Currency", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Base_Currency_() As String
        Get
            Return ResourceManager.GetString("Base Currency:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Basic() As String
        Get
            Return ResourceManager.GetString("Basic", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Before_After_Policy_Change() As String
        Get
            Return ResourceManager.GetString("Before After Policy Change", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Begin_Date() As String
        Get
            Return ResourceManager.GetString("Begin Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Begin_Date_() As String
        Get
            Return ResourceManager.GetString("Begin Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Bill_Date() As String
        Get
            Return ResourceManager.GetString("Bill Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Bill_Date_() As String
        Get
            Return ResourceManager.GetString("Bill Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Bill_Date__() As String
        Get
            Return ResourceManager.GetString("Bill Date :", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Bill_Hours() As String
        Get
            Return ResourceManager.GetString("Bill Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billable() As String
        Get
            Return ResourceManager.GetString("Billable", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billable_() As String
        Get
            Return ResourceManager.GetString("Billable:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billable_Hours() As String
        Get
            Return ResourceManager.GetString("Billable Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billable_Total_Hours() As String
        Get
            Return ResourceManager.GetString("Billable Total Hours", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billed() As String
        Get
            Return ResourceManager.GetString("Billed", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billed_() As String
        Get
            Return ResourceManager.GetString("Billed:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billed_Amount() As String
        Get
            Return ResourceManager.GetString("Billed Amount", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing() As String
        Get
            Return ResourceManager.GetString("Billing", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Address_() As String
        Get
            Return ResourceManager.GetString("Billing Address:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Address__() As String
        Get
            Return ResourceManager.GetString("Billing Address :", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Amount() As String
        Get
            Return ResourceManager.GetString("Billing Amount", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Amount__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Billing Amount (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Category() As String
        Get
            Return ResourceManager.GetString("Billing Category", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Category_() As String
        Get
            Return ResourceManager.GetString("Billing Category:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Cycle_End_Date() As String
        Get
            Return ResourceManager.GetString("Billing Cycle End Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Cycle_End_Date_() As String
        Get
            Return ResourceManager.GetString("Billing Cycle End Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Cycle_Start_Date() As String
        Get
            Return ResourceManager.GetString("Billing Cycle Start Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Cycle_Start_Date_() As String
        Get
            Return ResourceManager.GetString("Billing Cycle Start Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate() As String
        Get
            Return ResourceManager.GetString("Billing Rate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_() As String
        Get
            Return ResourceManager.GetString("Billing Rate:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Billing Rate (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_Currency() As String
        Get
            Return ResourceManager.GetString("Billing Rate Currency", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_Currency_() As String
        Get
            Return ResourceManager.GetString("Billing Rate Currency:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_End_Date_() As String
        Get
            Return ResourceManager.GetString("Billing Rate End Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_History() As String
        Get
            Return ResourceManager.GetString("Billing Rate History", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_Information() As String
        Get
            Return ResourceManager.GetString("Billing Rate Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_List() As String
        Get
            Return ResourceManager.GetString("Billing Rate List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_Start_Date_() As String
        Get
            Return ResourceManager.GetString("Billing Rate Start Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_Type() As String
        Get
            Return ResourceManager.GetString("Billing Rate Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rate_Type_() As String
        Get
            Return ResourceManager.GetString("Billing Rate Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Rates() As String
        Get
            Return ResourceManager.GetString("Billing Rates", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Report() As String
        Get
            Return ResourceManager.GetString("Billing Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Setup() As String
        Get
            Return ResourceManager.GetString("Billing Setup", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Type() As String
        Get
            Return ResourceManager.GetString("Billing Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Type_() As String
        Get
            Return ResourceManager.GetString("Billing Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Type_Information() As String
        Get
            Return ResourceManager.GetString("Billing Type Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Type_List() As String
        Get
            Return ResourceManager.GetString("Billing Type List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Billing_Types() As String
        Get
            Return ResourceManager.GetString("Billing Types", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Both() As String
        Get
            Return ResourceManager.GetString("Both", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Both_downloadable_version_and_hosted_version_can_be_setup_instantly_() As String
        Get
            Return ResourceManager.GetString("Both downloadable version and hosted version can be setup instantly.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Browse_text() As String
        Get
            Return ResourceManager.GetString("Browse_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Bug() As String
        Get
            Return ResourceManager.GetString("Bug", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Buy_Tracking() As String
        Get
            Return ResourceManager.GetString("Buy Tracking", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Calculate_Task_Percentage_Automatically_() As String
        Get
            Return ResourceManager.GetString("Calculate Task Percentage Automatically:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Canada__Dollars() As String
        Get
            Return ResourceManager.GetString("Canada, Dollars", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Cancel() As String
        Get
            Return ResourceManager.GetString("Cancel", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Cancel_text() As String
        Get
            Return ResourceManager.GetString("Cancel_text", resourceCulture)
        End Get
    End Property

End Class
End Namespace
