Namespace Resources.TimeLive
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Partial Public Class Web
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources.TimeLive.Web", GetType(Web).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ].
        '''</summary>
        Public Shared ReadOnly Property __() As String
            Get
                Return ResourceManager.GetString("]", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 100% satisfaction guaranteed or your money back.
        '''</summary>
        Public Shared ReadOnly Property _100__satisfaction_guaranteed_or_your_money_back() As String
            Get
                Return ResourceManager.GetString("100% satisfaction guaranteed or your money back", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 24x7 Customer Support.
        '''</summary>
        Public Shared ReadOnly Property _24x7_Customer_Support() As String
            Get
                Return ResourceManager.GetString("24x7 Customer Support", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 30 Day Money Back Guarantee.
        '''</summary>
        Public Shared ReadOnly Property _30_Day_Money_Back_Guarantee() As String
            Get
                Return ResourceManager.GetString("30 Day Money Back Guarantee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;All&gt;.
        '''</summary>
        Public Shared ReadOnly Property _All_() As String
            Get
                Return ResourceManager.GetString("<All>", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;None&gt;.
        '''</summary>
        Public Shared ReadOnly Property _None_() As String
            Get
                Return ResourceManager.GetString("<None>", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;RootLevel&gt;.
        '''</summary>
        Public Shared ReadOnly Property _RootLevel_() As String
            Get
                Return ResourceManager.GetString("<RootLevel>", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence.
        '''</summary>
        Public Shared ReadOnly Property Absence() As String
            Get
                Return ResourceManager.GetString("Absence", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence:.
        '''</summary>
        Public Shared ReadOnly Property Absence_() As String
            Get
                Return ResourceManager.GetString("Absence:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Description.
        '''</summary>
        Public Shared ReadOnly Property Absence_Description() As String
            Get
                Return ResourceManager.GetString("Absence Description", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Description:.
        '''</summary>
        Public Shared ReadOnly Property Absence_Description_() As String
            Get
                Return ResourceManager.GetString("Absence Description:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Summary Report.
        '''</summary>
        Public Shared ReadOnly Property Absence_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Absence Summary Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Type.
        '''</summary>
        Public Shared ReadOnly Property Absence_Type() As String
            Get
                Return ResourceManager.GetString("Absence Type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Type Information.
        '''</summary>
        Public Shared ReadOnly Property Absence_Type_Information() As String
            Get
                Return ResourceManager.GetString("Absence Type Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Type List.
        '''</summary>
        Public Shared ReadOnly Property Absence_Type_List() As String
            Get
                Return ResourceManager.GetString("Absence Type List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absence Types.
        '''</summary>
        Public Shared ReadOnly Property Absence_Types() As String
            Get
                Return ResourceManager.GetString("Absence Types", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Absent.
        '''</summary>
        Public Shared ReadOnly Property Absent() As String
            Get
                Return ResourceManager.GetString("Absent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Access Allowed From IP:.
        '''</summary>
        Public Shared ReadOnly Property Access_Allowed_From_IP_() As String
            Get
                Return ResourceManager.GetString("Access Allowed From IP:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account.
        '''</summary>
        Public Shared ReadOnly Property Account() As String
            Get
                Return ResourceManager.GetString("Account", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Disable.
        '''</summary>
        Public Shared ReadOnly Property Account_Disable() As String
            Get
                Return ResourceManager.GetString("Account Disable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Employee Timesheet Submission Status Report.
        '''</summary>
        Public Shared ReadOnly Property Account_Employee_Timesheet_Submission_Status_Report() As String
            Get
                Return ResourceManager.GetString("Account Employee Timesheet Submission Status Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Expiry.
        '''</summary>
        Public Shared ReadOnly Property Account_Expiry() As String
            Get
                Return ResourceManager.GetString("Account Expiry", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Id.
        '''</summary>
        Public Shared ReadOnly Property Account_Id() As String
            Get
                Return ResourceManager.GetString("Account Id", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Information (Organization Information).
        '''</summary>
        Public Shared ReadOnly Property Account_Information__Organization_Information_() As String
            Get
                Return ResourceManager.GetString("Account Information (Organization Information)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Invoice Form.
        '''</summary>
        Public Shared ReadOnly Property Account_Invoice_Form() As String
            Get
                Return ResourceManager.GetString("Account Invoice Form", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Location.
        '''</summary>
        Public Shared ReadOnly Property Account_Location() As String
            Get
                Return ResourceManager.GetString("Account Location", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Login.
        '''</summary>
        Public Shared ReadOnly Property Account_Login() As String
            Get
                Return ResourceManager.GetString("Account Login", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Name.
        '''</summary>
        Public Shared ReadOnly Property Account_Name() As String
            Get
                Return ResourceManager.GetString("Account Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Priority.
        '''</summary>
        Public Shared ReadOnly Property Account_Priority() As String
            Get
                Return ResourceManager.GetString("Account Priority", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Setup.
        '''</summary>
        Public Shared ReadOnly Property Account_Setup() As String
            Get
                Return ResourceManager.GetString("Account Setup", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Time Expense Billing.
        '''</summary>
        Public Shared ReadOnly Property Account_Time_Expense_Billing() As String
            Get
                Return ResourceManager.GetString("Account Time Expense Billing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Time Expense Billing Information.
        '''</summary>
        Public Shared ReadOnly Property Account_Time_Expense_Billing_Information() As String
            Get
                Return ResourceManager.GetString("Account Time Expense Billing Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Account Type Id.
        '''</summary>
        Public Shared ReadOnly Property Account_Type_Id() As String
            Get
                Return ResourceManager.GetString("Account Type Id", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Activate.
        '''</summary>
        Public Shared ReadOnly Property Activate() As String
            Get
                Return ResourceManager.GetString("Activate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Activation Failed.
        '''</summary>
        Public Shared ReadOnly Property Activation_Failed() As String
            Get
                Return ResourceManager.GetString("Activation Failed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Activation_text.
        '''</summary>
        Public Shared ReadOnly Property Activation_text() As String
            Get
                Return ResourceManager.GetString("Activation_text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Active.
        '''</summary>
        Public Shared ReadOnly Property Active() As String
            Get
                Return ResourceManager.GetString("Active", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Active Status:.
        '''</summary>
        Public Shared ReadOnly Property Active_Status_() As String
            Get
                Return ResourceManager.GetString("Active Status:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Activities.
        '''</summary>
        Public Shared ReadOnly Property Activities() As String
            Get
                Return ResourceManager.GetString("Activities", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Activity Code.
        '''</summary>
        Public Shared ReadOnly Property Activity_Code() As String
            Get
                Return ResourceManager.GetString("Activity Code", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Activity Name.
        '''</summary>
        Public Shared ReadOnly Property Activity_Name() As String
            Get
                Return ResourceManager.GetString("Activity Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Actual Amount.
        '''</summary>
        Public Shared ReadOnly Property Actual_Amount() As String
            Get
                Return ResourceManager.GetString("Actual Amount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Actual Amount (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Actual_Amount__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Actual Amount (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Actual Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Actual_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Actual Billing Rate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Actual Cost (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Actual_Cost__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Actual Cost (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Actual Hours.
        '''</summary>
        Public Shared ReadOnly Property Actual_Hours() As String
            Get
                Return ResourceManager.GetString("Actual Hours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Actual Time.
        '''</summary>
        Public Shared ReadOnly Property Actual_Time() As String
            Get
                Return ResourceManager.GetString("Actual Time", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Client.
        '''</summary>
        Public Shared ReadOnly Property Add_Client() As String
            Get
                Return ResourceManager.GetString("Add Client", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Custom Field.
        '''</summary>
        Public Shared ReadOnly Property Add_Custom_Field() As String
            Get
                Return ResourceManager.GetString("Add Custom Field", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Employee.
        '''</summary>
        Public Shared ReadOnly Property Add_Employee() As String
            Get
                Return ResourceManager.GetString("Add Employee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add New Expense Sheet.
        '''</summary>
        Public Shared ReadOnly Property Add_New_Expense_Sheet() As String
            Get
                Return ResourceManager.GetString("Add New Expense Sheet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add New Report.
        '''</summary>
        Public Shared ReadOnly Property Add_New_Report() As String
            Get
                Return ResourceManager.GetString("Add New Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Project.
        '''</summary>
        Public Shared ReadOnly Property Add_Project() As String
            Get
                Return ResourceManager.GetString("Add Project", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Task.
        '''</summary>
        Public Shared ReadOnly Property Add_Task() As String
            Get
                Return ResourceManager.GetString("Add Task", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add_text.
        '''</summary>
        Public Shared ReadOnly Property Add_text() As String
            Get
                Return ResourceManager.GetString("Add_text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Time Off Request.
        '''</summary>
        Public Shared ReadOnly Property Add_Time_Off_Request() As String
            Get
                Return ResourceManager.GetString("Add Time Off Request", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address Line 1:.
        '''</summary>
        Public Shared ReadOnly Property Address_Line_1_() As String
            Get
                Return ResourceManager.GetString("Address Line 1:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address Line 2:.
        '''</summary>
        Public Shared ReadOnly Property Address_Line_2_() As String
            Get
                Return ResourceManager.GetString("Address Line 2:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address1.
        '''</summary>
        Public Shared ReadOnly Property Address1() As String
            Get
                Return ResourceManager.GetString("Address1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address1:.
        '''</summary>
        Public Shared ReadOnly Property Address1_() As String
            Get
                Return ResourceManager.GetString("Address1:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address2.
        '''</summary>
        Public Shared ReadOnly Property Address2() As String
            Get
                Return ResourceManager.GetString("Address2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Address2:.
        '''</summary>
        Public Shared ReadOnly Property Address2_() As String
            Get
                Return ResourceManager.GetString("Address2:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Admin Options.
        '''</summary>
        Public Shared ReadOnly Property Admin_Options() As String
            Get
                Return ResourceManager.GetString("Admin Options", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Admin Pages.
        '''</summary>
        Public Shared ReadOnly Property Admin_Pages() As String
            Get
                Return ResourceManager.GetString("Admin Pages", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Admin Reports.
        '''</summary>
        Public Shared ReadOnly Property Admin_Reports() As String
            Get
                Return ResourceManager.GetString("Admin Reports", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Administration.
        '''</summary>
        Public Shared ReadOnly Property Administration() As String
            Get
                Return ResourceManager.GetString("Administration", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Administrator.
        '''</summary>
        Public Shared ReadOnly Property Administrator() As String
            Get
                Return ResourceManager.GetString("Administrator", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Administrator / Project Reports.
        '''</summary>
        Public Shared ReadOnly Property Administrator___Project_Reports() As String
            Get
                Return ResourceManager.GetString("Administrator / Project Reports", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Administrator Password:.
        '''</summary>
        Public Shared ReadOnly Property Administrator_Password_() As String
            Get
                Return ResourceManager.GetString("Administrator Password:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Administrator Username:.
        '''</summary>
        Public Shared ReadOnly Property Administrator_Username_() As String
            Get
                Return ResourceManager.GetString("Administrator Username:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Advanced.
        '''</summary>
        Public Shared ReadOnly Property Advanced() As String
            Get
                Return ResourceManager.GetString("Advanced", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Air.
        '''</summary>
        Public Shared ReadOnly Property Air() As String
            Get
                Return ResourceManager.GetString("Air", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Air Travel.
        '''</summary>
        Public Shared ReadOnly Property Air_Travel() As String
            Get
                Return ResourceManager.GetString("Air Travel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Airport Tax.
        '''</summary>
        Public Shared ReadOnly Property Airport_Tax() As String
            Get
                Return ResourceManager.GetString("Airport Tax", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Airport Tax:.
        '''</summary>
        Public Shared ReadOnly Property Airport_Tax_() As String
            Get
                Return ResourceManager.GetString("Airport Tax:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Airport Tax :.
        '''</summary>
        Public Shared ReadOnly Property Airport_Tax__() As String
            Get
                Return ResourceManager.GetString("Airport Tax :", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All.
        '''</summary>
        Public Shared ReadOnly Property All() As String
            Get
                Return ResourceManager.GetString("All", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Client Report.
        '''</summary>
        Public Shared ReadOnly Property All_Client_Report() As String
            Get
                Return ResourceManager.GetString("All Client Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Clients of Organization.
        '''</summary>
        Public Shared ReadOnly Property All_Clients_of_Organization() As String
            Get
                Return ResourceManager.GetString("All Clients of Organization", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Clients Report.
        '''</summary>
        Public Shared ReadOnly Property All_Clients_Report() As String
            Get
                Return ResourceManager.GetString("All Clients Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Department Report.
        '''</summary>
        Public Shared ReadOnly Property All_Department_Report() As String
            Get
                Return ResourceManager.GetString("All Department Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Departments of Organization.
        '''</summary>
        Public Shared ReadOnly Property All_Departments_of_Organization() As String
            Get
                Return ResourceManager.GetString("All Departments of Organization", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Departments Report.
        '''</summary>
        Public Shared ReadOnly Property All_Departments_Report() As String
            Get
                Return ResourceManager.GetString("All Departments Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Employee Task:.
        '''</summary>
        Public Shared ReadOnly Property All_Employee_Task_() As String
            Get
                Return ResourceManager.GetString("All Employee Task:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Employees Of Organization.
        '''</summary>
        Public Shared ReadOnly Property All_Employees_Of_Organization() As String
            Get
                Return ResourceManager.GetString("All Employees Of Organization", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Employees Report.
        '''</summary>
        Public Shared ReadOnly Property All_Employees_Report() As String
            Get
                Return ResourceManager.GetString("All Employees Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Expenses.
        '''</summary>
        Public Shared ReadOnly Property All_Expenses() As String
            Get
                Return ResourceManager.GetString("All Expenses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All External User Report.
        '''</summary>
        Public Shared ReadOnly Property All_External_User_Report() As String
            Get
                Return ResourceManager.GetString("All External User Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All External Users Report.
        '''</summary>
        Public Shared ReadOnly Property All_External_Users_Report() As String
            Get
                Return ResourceManager.GetString("All External Users Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Location Report.
        '''</summary>
        Public Shared ReadOnly Property All_Location_Report() As String
            Get
                Return ResourceManager.GetString("All Location Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Locations Report.
        '''</summary>
        Public Shared ReadOnly Property All_Locations_Report() As String
            Get
                Return ResourceManager.GetString("All Locations Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Open Expenses.
        '''</summary>
        Public Shared ReadOnly Property All_Open_Expenses() As String
            Get
                Return ResourceManager.GetString("All Open Expenses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Project Task:.
        '''</summary>
        Public Shared ReadOnly Property All_Project_Task_() As String
            Get
                Return ResourceManager.GetString("All Project Task:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Projects of Organization.
        '''</summary>
        Public Shared ReadOnly Property All_Projects_of_Organization() As String
            Get
                Return ResourceManager.GetString("All Projects of Organization", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to All Projects Report.
        '''</summary>
        Public Shared ReadOnly Property All_Projects_Report() As String
            Get
                Return ResourceManager.GetString("All Projects Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow All.
        '''</summary>
        Public Shared ReadOnly Property Allow_All() As String
            Get
                Return ResourceManager.GetString("Allow All", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow Customization.
        '''</summary>
        Public Shared ReadOnly Property Allow_Customization() As String
            Get
                Return ResourceManager.GetString("Allow Customization", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow Own Approval.
        '''</summary>
        Public Shared ReadOnly Property Allow_Own_Approval() As String
            Get
                Return ResourceManager.GetString("Allow Own Approval", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow Own Project.
        '''</summary>
        Public Shared ReadOnly Property Allow_Own_Project() As String
            Get
                Return ResourceManager.GetString("Allow Own Project", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow Own Report.
        '''</summary>
        Public Shared ReadOnly Property Allow_Own_Report() As String
            Get
                Return ResourceManager.GetString("Allow Own Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow Own Sub-Ordinates.
        '''</summary>
        Public Shared ReadOnly Property Allow_Own_Sub_Ordinates() As String
            Get
                Return ResourceManager.GetString("Allow Own Sub-Ordinates", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Allow Own Team.
        '''</summary>
        Public Shared ReadOnly Property Allow_Own_Team() As String
            Get
                Return ResourceManager.GetString("Allow Own Team", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Alls.
        '''</summary>
        Public Shared ReadOnly Property Alls() As String
            Get
                Return ResourceManager.GetString("Alls", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to American Express.
        '''</summary>
        Public Shared ReadOnly Property American_Express() As String
            Get
                Return ResourceManager.GetString("American Express", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Amount.
        '''</summary>
        Public Shared ReadOnly Property Amount() As String
            Get
                Return ResourceManager.GetString("Amount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Amount:.
        '''</summary>
        Public Shared ReadOnly Property Amount_() As String
            Get
                Return ResourceManager.GetString("Amount:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Amount (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Amount__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Amount (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Application Preference.
        '''</summary>
        Public Shared ReadOnly Property Application_Preference() As String
            Get
                Return ResourceManager.GetString("Application Preference", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Application Preferences.
        '''</summary>
        Public Shared ReadOnly Property Application_Preferences() As String
            Get
                Return ResourceManager.GetString("Application Preferences", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Application Setup.
        '''</summary>
        Public Shared ReadOnly Property Application_Setup() As String
            Get
                Return ResourceManager.GetString("Application Setup", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Date.
        '''</summary>
        Public Shared ReadOnly Property Approval_Date() As String
            Get
                Return ResourceManager.GetString("Approval Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Not Required.
        '''</summary>
        Public Shared ReadOnly Property Approval_Not_Required() As String
            Get
                Return ResourceManager.GetString("Approval Not Required", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Path.
        '''</summary>
        Public Shared ReadOnly Property Approval_Path() As String
            Get
                Return ResourceManager.GetString("Approval Path", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Sequence.
        '''</summary>
        Public Shared ReadOnly Property Approval_Sequence() As String
            Get
                Return ResourceManager.GetString("Approval Sequence", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Status.
        '''</summary>
        Public Shared ReadOnly Property Approval_Status() As String
            Get
                Return ResourceManager.GetString("Approval Status", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Status:.
        '''</summary>
        Public Shared ReadOnly Property Approval_Status_() As String
            Get
                Return ResourceManager.GetString("Approval Status:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Type.
        '''</summary>
        Public Shared ReadOnly Property Approval_Type() As String
            Get
                Return ResourceManager.GetString("Approval Type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Type:.
        '''</summary>
        Public Shared ReadOnly Property Approval_Type_() As String
            Get
                Return ResourceManager.GetString("Approval Type:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Type List.
        '''</summary>
        Public Shared ReadOnly Property Approval_Type_List() As String
            Get
                Return ResourceManager.GetString("Approval Type List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Type Name.
        '''</summary>
        Public Shared ReadOnly Property Approval_Type_Name() As String
            Get
                Return ResourceManager.GetString("Approval Type Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Type Name:.
        '''</summary>
        Public Shared ReadOnly Property Approval_Type_Name_() As String
            Get
                Return ResourceManager.GetString("Approval Type Name:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approval Types.
        '''</summary>
        Public Shared ReadOnly Property Approval_Types() As String
            Get
                Return ResourceManager.GetString("Approval Types", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approvals.
        '''</summary>
        Public Shared ReadOnly Property Approvals() As String
            Get
                Return ResourceManager.GetString("Approvals", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved.
        '''</summary>
        Public Shared ReadOnly Property Approved() As String
            Get
                Return ResourceManager.GetString("Approved", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved:.
        '''</summary>
        Public Shared ReadOnly Property Approved_() As String
            Get
                Return ResourceManager.GetString("Approved:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved By:.
        '''</summary>
        Public Shared ReadOnly Property Approved_By_() As String
            Get
                Return ResourceManager.GetString("Approved By:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved By :.
        '''</summary>
        Public Shared ReadOnly Property Approved_By__() As String
            Get
                Return ResourceManager.GetString("Approved By :", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved By Employee Name.
        '''</summary>
        Public Shared ReadOnly Property Approved_By_Employee_Name() As String
            Get
                Return ResourceManager.GetString("Approved By Employee Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved Date.
        '''</summary>
        Public Shared ReadOnly Property Approved_Date() As String
            Get
                Return ResourceManager.GetString("Approved Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved On.
        '''</summary>
        Public Shared ReadOnly Property Approved_On() As String
            Get
                Return ResourceManager.GetString("Approved On", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved On :.
        '''</summary>
        Public Shared ReadOnly Property Approved_On__() As String
            Get
                Return ResourceManager.GetString("Approved On :", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approved Status:.
        '''</summary>
        Public Shared ReadOnly Property Approved_Status_() As String
            Get
                Return ResourceManager.GetString("Approved Status:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approver Comments.
        '''</summary>
        Public Shared ReadOnly Property Approver_Comments() As String
            Get
                Return ResourceManager.GetString("Approver Comments", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approver Email Address.
        '''</summary>
        Public Shared ReadOnly Property Approver_Email_Address() As String
            Get
                Return ResourceManager.GetString("Approver Email Address", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approver Name.
        '''</summary>
        Public Shared ReadOnly Property Approver_Name() As String
            Get
                Return ResourceManager.GetString("Approver Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approver&apos;s Comments.
        '''</summary>
        Public Shared ReadOnly Property Approver_s_Comments() As String
            Get
                Return ResourceManager.GetString("Approver's Comments", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Approver Type.
        '''</summary>
        Public Shared ReadOnly Property Approver_Type() As String
            Get
                Return ResourceManager.GetString("Approver Type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Apprvoed Hours.
        '''</summary>
        Public Shared ReadOnly Property Apprvoed_Hours() As String
            Get
                Return ResourceManager.GetString("Apprvoed Hours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Archive.
        '''</summary>
        Public Shared ReadOnly Property Archive() As String
            Get
                Return ResourceManager.GetString("Archive", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Assign To.
        '''</summary>
        Public Shared ReadOnly Property Assign_To() As String
            Get
                Return ResourceManager.GetString("Assign To", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Assigned By.
        '''</summary>
        Public Shared ReadOnly Property Assigned_By() As String
            Get
                Return ResourceManager.GetString("Assigned By", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Assigned To.
        '''</summary>
        Public Shared ReadOnly Property Assigned_To() As String
            Get
                Return ResourceManager.GetString("Assigned To", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Assigned To:.
        '''</summary>
        Public Shared ReadOnly Property Assigned_To_() As String
            Get
                Return ResourceManager.GetString("Assigned To:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachment.
        '''</summary>
        Public Shared ReadOnly Property Attachment() As String
            Get
                Return ResourceManager.GetString("Attachment", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachment Add Notification.
        '''</summary>
        Public Shared ReadOnly Property Attachment_Add_Notification() As String
            Get
                Return ResourceManager.GetString("Attachment Add Notification", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachment Information.
        '''</summary>
        Public Shared ReadOnly Property Attachment_Information() As String
            Get
                Return ResourceManager.GetString("Attachment Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachment List.
        '''</summary>
        Public Shared ReadOnly Property Attachment_List() As String
            Get
                Return ResourceManager.GetString("Attachment List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachment Name.
        '''</summary>
        Public Shared ReadOnly Property Attachment_Name() As String
            Get
                Return ResourceManager.GetString("Attachment Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachment Name:.
        '''</summary>
        Public Shared ReadOnly Property Attachment_Name_() As String
            Get
                Return ResourceManager.GetString("Attachment Name:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attachments.
        '''</summary>
        Public Shared ReadOnly Property Attachments() As String
            Get
                Return ResourceManager.GetString("Attachments", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attendance.
        '''</summary>
        Public Shared ReadOnly Property Attendance() As String
            Get
                Return ResourceManager.GetString("Attendance", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attendance Date.
        '''</summary>
        Public Shared ReadOnly Property Attendance_Date() As String
            Get
                Return ResourceManager.GetString("Attendance Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attendance Detail Report.
        '''</summary>
        Public Shared ReadOnly Property Attendance_Detail_Report() As String
            Get
                Return ResourceManager.GetString("Attendance Detail Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to AttendanceDate.
        '''</summary>
        Public Shared ReadOnly Property AttendanceDate() As String
            Get
                Return ResourceManager.GetString("AttendanceDate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to AttendanceDetailReport.
        '''</summary>
        Public Shared ReadOnly Property AttendanceDetailReport() As String
            Get
                Return ResourceManager.GetString("AttendanceDetailReport", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Audit.
        '''</summary>
        Public Shared ReadOnly Property Audit() As String
            Get
                Return ResourceManager.GetString("Audit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Audit Trail.
        '''</summary>
        Public Shared ReadOnly Property Audit_Trail() As String
            Get
                Return ResourceManager.GetString("Audit Trail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Audit Trial.
        '''</summary>
        Public Shared ReadOnly Property Audit_Trial() As String
            Get
                Return ResourceManager.GetString("Audit Trial", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Australia, Dollars.
        '''</summary>
        Public Shared ReadOnly Property Australia__Dollars() As String
            Get
                Return ResourceManager.GetString("Australia, Dollars", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Authentication Setting.
        '''</summary>
        Public Shared ReadOnly Property Authentication_Setting() As String
            Get
                Return ResourceManager.GetString("Authentication Setting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Auto.
        '''</summary>
        Public Shared ReadOnly Property Auto() As String
            Get
                Return ResourceManager.GetString("Auto", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Auto Rental.
        '''</summary>
        Public Shared ReadOnly Property Auto_Rental() As String
            Get
                Return ResourceManager.GetString("Auto Rental", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Available.
        '''</summary>
        Public Shared ReadOnly Property Available() As String
            Get
                Return ResourceManager.GetString("Available", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Available Hours.
        '''</summary>
        Public Shared ReadOnly Property Available_Hours() As String
            Get
                Return ResourceManager.GetString("Available Hours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Back_text.
        '''</summary>
        Public Shared ReadOnly Property Back_text() As String
            Get
                Return ResourceManager.GetString("Back_text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Base Currency.
        '''</summary>
        Public Shared ReadOnly Property Base_Currency() As String
            Get
                Return ResourceManager.GetString("Base Currency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Base Currency:.
        '''</summary>
        Public Shared ReadOnly Property Base_Currency_() As String
            Get
                Return ResourceManager.GetString("Base Currency:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Begin Date.
        '''</summary>
        Public Shared ReadOnly Property Begin_Date() As String
            Get
                Return ResourceManager.GetString("Begin Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Begin Date:.
        '''</summary>
        Public Shared ReadOnly Property Begin_Date_() As String
            Get
                Return ResourceManager.GetString("Begin Date:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bill Date.
        '''</summary>
        Public Shared ReadOnly Property Bill_Date() As String
            Get
                Return ResourceManager.GetString("Bill Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bill Date:.
        '''</summary>
        Public Shared ReadOnly Property Bill_Date_() As String
            Get
                Return ResourceManager.GetString("Bill Date:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bill Date :.
        '''</summary>
        Public Shared ReadOnly Property Bill_Date__() As String
            Get
                Return ResourceManager.GetString("Bill Date :", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bill Hours.
        '''</summary>
        Public Shared ReadOnly Property Bill_Hours() As String
            Get
                Return ResourceManager.GetString("Bill Hours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billable.
        '''</summary>
        Public Shared ReadOnly Property Billable() As String
            Get
                Return ResourceManager.GetString("Billable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billable:.
        '''</summary>
        Public Shared ReadOnly Property Billable_() As String
            Get
                Return ResourceManager.GetString("Billable:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billable Hours.
        '''</summary>
        Public Shared ReadOnly Property Billable_Hours() As String
            Get
                Return ResourceManager.GetString("Billable Hours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billable Total Hours.
        '''</summary>
        Public Shared ReadOnly Property Billable_Total_Hours() As String
            Get
                Return ResourceManager.GetString("Billable Total Hours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billed.
        '''</summary>
        Public Shared ReadOnly Property Billed() As String
            Get
                Return ResourceManager.GetString("Billed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billed:.
        '''</summary>
        Public Shared ReadOnly Property Billed_() As String
            Get
                Return ResourceManager.GetString("Billed:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billed Amount.
        '''</summary>
        Public Shared ReadOnly Property Billed_Amount() As String
            Get
                Return ResourceManager.GetString("Billed Amount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing.
        '''</summary>
        Public Shared ReadOnly Property Billing() As String
            Get
                Return ResourceManager.GetString("Billing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Address:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Address_() As String
            Get
                Return ResourceManager.GetString("Billing Address:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Address :.
        '''</summary>
        Public Shared ReadOnly Property Billing_Address__() As String
            Get
                Return ResourceManager.GetString("Billing Address :", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Amount.
        '''</summary>
        Public Shared ReadOnly Property Billing_Amount() As String
            Get
                Return ResourceManager.GetString("Billing Amount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Amount (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Billing_Amount__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Billing Amount (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Category.
        '''</summary>
        Public Shared ReadOnly Property Billing_Category() As String
            Get
                Return ResourceManager.GetString("Billing Category", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Category:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Category_() As String
            Get
                Return ResourceManager.GetString("Billing Category:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Cycle End Date.
        '''</summary>
        Public Shared ReadOnly Property Billing_Cycle_End_Date() As String
            Get
                Return ResourceManager.GetString("Billing Cycle End Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Cycle End Date:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Cycle_End_Date_() As String
            Get
                Return ResourceManager.GetString("Billing Cycle End Date:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Cycle Start Date.
        '''</summary>
        Public Shared ReadOnly Property Billing_Cycle_Start_Date() As String
            Get
                Return ResourceManager.GetString("Billing Cycle Start Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Cycle Start Date:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Cycle_Start_Date_() As String
            Get
                Return ResourceManager.GetString("Billing Cycle Start Date:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Billing Rate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_() As String
            Get
                Return ResourceManager.GetString("Billing Rate:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Billing Rate (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate Currency.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_Currency() As String
            Get
                Return ResourceManager.GetString("Billing Rate Currency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate Currency:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_Currency_() As String
            Get
                Return ResourceManager.GetString("Billing Rate Currency:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate End Date:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_End_Date_() As String
            Get
                Return ResourceManager.GetString("Billing Rate End Date:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate History.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_History() As String
            Get
                Return ResourceManager.GetString("Billing Rate History", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate Information.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_Information() As String
            Get
                Return ResourceManager.GetString("Billing Rate Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate List.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_List() As String
            Get
                Return ResourceManager.GetString("Billing Rate List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate Start Date:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_Start_Date_() As String
            Get
                Return ResourceManager.GetString("Billing Rate Start Date:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate Type.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_Type() As String
            Get
                Return ResourceManager.GetString("Billing Rate Type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rate Type:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rate_Type_() As String
            Get
                Return ResourceManager.GetString("Billing Rate Type:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Rates.
        '''</summary>
        Public Shared ReadOnly Property Billing_Rates() As String
            Get
                Return ResourceManager.GetString("Billing Rates", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Report.
        '''</summary>
        Public Shared ReadOnly Property Billing_Report() As String
            Get
                Return ResourceManager.GetString("Billing Report", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Setup.
        '''</summary>
        Public Shared ReadOnly Property Billing_Setup() As String
            Get
                Return ResourceManager.GetString("Billing Setup", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Type.
        '''</summary>
        Public Shared ReadOnly Property Billing_Type() As String
            Get
                Return ResourceManager.GetString("Billing Type", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Type:.
        '''</summary>
        Public Shared ReadOnly Property Billing_Type_() As String
            Get
                Return ResourceManager.GetString("Billing Type:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Type Information.
        '''</summary>
        Public Shared ReadOnly Property Billing_Type_Information() As String
            Get
                Return ResourceManager.GetString("Billing Type Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Type List.
        '''</summary>
        Public Shared ReadOnly Property Billing_Type_List() As String
            Get
                Return ResourceManager.GetString("Billing Type List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Billing Types.
        '''</summary>
        Public Shared ReadOnly Property Billing_Types() As String
            Get
                Return ResourceManager.GetString("Billing Types", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Both.
        '''</summary>
        Public Shared ReadOnly Property Both() As String
            Get
                Return ResourceManager.GetString("Both", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Both downloadable version and hosted version can be setup instantly..
        '''</summary>
        Public Shared ReadOnly Property Both_downloadable_version_and_hosted_version_can_be_setup_instantly_() As String
            Get
                Return ResourceManager.GetString("Both downloadable version and hosted version can be setup instantly.", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Browse_text.
        '''</summary>
        Public Shared ReadOnly Property Browse_text() As String
            Get
                Return ResourceManager.GetString("Browse_text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Bug.
        '''</summary>
        Public Shared ReadOnly Property Bug() As String
            Get
                Return ResourceManager.GetString("Bug", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Buy Tracking.
        '''</summary>
        Public Shared ReadOnly Property Buy_Tracking() As String
            Get
                Return ResourceManager.GetString("Buy Tracking", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Canada, Dollars.
        '''</summary>
        Public Shared ReadOnly Property Canada__Dollars() As String
            Get
                Return ResourceManager.GetString("Canada, Dollars", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cancel_text.
        '''</summary>
        Public Shared ReadOnly Property Cancel_text() As String
            Get
                Return ResourceManager.GetString("Cancel_text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cancelled.
        '''</summary>
        Public Shared ReadOnly Property Cancelled() As String
            Get
                Return ResourceManager.GetString("Cancelled", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Caption.
        '''</summary>
        Public Shared ReadOnly Property Caption() As String
            Get
                Return ResourceManager.GetString("Caption", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Car.
        '''</summary>
        Public Shared ReadOnly Property Car() As String
            Get
                Return ResourceManager.GetString("Car", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Car Mileage.
        '''</summary>
        Public Shared ReadOnly Property Car_Mileage() As String
            Get
                Return ResourceManager.GetString("Car Mileage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Carry Forward.
        '''</summary>
        Public Shared ReadOnly Property Carry_Forward() As String
            Get
                Return ResourceManager.GetString("Carry Forward", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Carry Over.
        '''</summary>
        Public Shared ReadOnly Property Carry_Over() As String
            Get
                Return ResourceManager.GetString("Carry Over", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cash.
        '''</summary>
        Public Shared ReadOnly Property Cash() As String
            Get
                Return ResourceManager.GetString("Cash", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Category.
        '''</summary>
        Public Shared ReadOnly Property Category() As String
            Get
                Return ResourceManager.GetString("Category", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Change Base Currency.
        '''</summary>
        Public Shared ReadOnly Property Change_Base_Currency() As String
            Get
                Return ResourceManager.GetString("Change Base Currency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Change plan to....
        '''</summary>
        Public Shared ReadOnly Property Change_plan_to___() As String
            Get
                Return ResourceManager.GetString("Change plan to...", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to City.
        '''</summary>
        Public Shared ReadOnly Property City() As String
            Get
                Return ResourceManager.GetString("City", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to City:.
        '''</summary>
        Public Shared ReadOnly Property City_() As String
            Get
                Return ResourceManager.GetString("City:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client.
        '''</summary>
        Public Shared ReadOnly Property Client() As String
            Get
                Return ResourceManager.GetString("Client", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client:.
        '''</summary>
        Public Shared ReadOnly Property Client_() As String
            Get
                Return ResourceManager.GetString("Client:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client --&gt; TeamLead.
        '''</summary>
        Public Shared ReadOnly Property Client_____TeamLead() As String
            Get
                Return ResourceManager.GetString("Client --> TeamLead", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Amount (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Client_Amount__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Client Amount (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Contact.
        '''</summary>
        Public Shared ReadOnly Property Client_Contact() As String
            Get
                Return ResourceManager.GetString("Client Contact", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Contact:.
        '''</summary>
        Public Shared ReadOnly Property Client_Contact_() As String
            Get
                Return ResourceManager.GetString("Client Contact:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Contact Information.
        '''</summary>
        Public Shared ReadOnly Property Client_Contact_Information() As String
            Get
                Return ResourceManager.GetString("Client Contact Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Contact List.
        '''</summary>
        Public Shared ReadOnly Property Client_Contact_List() As String
            Get
                Return ResourceManager.GetString("Client Contact List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Contact Name.
        '''</summary>
        Public Shared ReadOnly Property Client_Contact_Name() As String
            Get
                Return ResourceManager.GetString("Client Contact Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Contacts.
        '''</summary>
        Public Shared ReadOnly Property Client_Contacts() As String
            Get
                Return ResourceManager.GetString("Client Contacts", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department.
        '''</summary>
        Public Shared ReadOnly Property Client_Department() As String
            Get
                Return ResourceManager.GetString("Client Department", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department:.
        '''</summary>
        Public Shared ReadOnly Property Client_Department_() As String
            Get
                Return ResourceManager.GetString("Client Department:", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department Code.
        '''</summary>
        Public Shared ReadOnly Property Client_Department_Code() As String
            Get
                Return ResourceManager.GetString("Client Department Code", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department Information.
        '''</summary>
        Public Shared ReadOnly Property Client_Department_Information() As String
            Get
                Return ResourceManager.GetString("Client Department Information", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department List.
        '''</summary>
        Public Shared ReadOnly Property Client_Department_List() As String
            Get
                Return ResourceManager.GetString("Client Department List", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department Location.
        '''</summary>
        Public Shared ReadOnly Property Client_Department_Location() As String
            Get
                Return ResourceManager.GetString("Client Department Location", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Department Name.
        '''</summary>
        Public Shared ReadOnly Property Client_Department_Name() As String
            Get
                Return ResourceManager.GetString("Client Department Name", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Client Departments.
        '''</summary>
        Public Shared ReadOnly Property Client_Departments() As String
            Get
                Return ResourceManager.GetString("Client Departments", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
