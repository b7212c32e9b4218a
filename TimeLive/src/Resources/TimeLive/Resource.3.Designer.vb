Namespace Resources.TimeLive
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Class Resource
        
        Public Shared ReadOnly Property Note___Rejected___Waiting_For_Re_Submit() As String
            Get
                Return ResourceManager.GetString("Note : Rejected - Waiting For Re-Submit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Note___Submitted___Waiting_For_Approval() As String
            Get
                Return ResourceManager.GetString("Note : Submitted - Waiting For Approval", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Notes() As String
            Get
                Return ResourceManager.GetString("Notes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Notes_() As String
            Get
                Return ResourceManager.GetString("Notes:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Notification_of_events___reports_via_email_in_order_to_update_users_without_signing_in_system() As String
            Get
                Return ResourceManager.GetString("Notification of events / reports via email in order to update users without signin" & _ 
                        "g in system", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Number_of_Users() As String
            Get
                Return ResourceManager.GetString("Number of Users", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Number_of_Users_() As String
            Get
                Return ResourceManager.GetString("Number of Users:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Office_Assets() As String
            Get
                Return ResourceManager.GetString("Office Assets", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Old_Value() As String
            Get
                Return ResourceManager.GetString("Old Value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property On_Due_Date() As String
            Get
                Return ResourceManager.GetString("On Due Date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OnHold() As String
            Get
                Return ResourceManager.GetString("OnHold", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Online_Activation() As String
            Get
                Return ResourceManager.GetString("Online Activation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Open() As String
            Get
                Return ResourceManager.GetString("Open", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Options() As String
            Get
                Return ResourceManager.GetString("Options", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Options_() As String
            Get
                Return ResourceManager.GetString("Options:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Organization() As String
            Get
                Return ResourceManager.GetString("Organization", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Organization_Information() As String
            Get
                Return ResourceManager.GetString("Organization Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Organization_Name() As String
            Get
                Return ResourceManager.GetString("Organization Name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Organization_Setup() As String
            Get
                Return ResourceManager.GetString("Organization Setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OT() As String
            Get
                Return ResourceManager.GetString("OT", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Other() As String
            Get
                Return ResourceManager.GetString("Other", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Other_Options() As String
            Get
                Return ResourceManager.GetString("Other Options", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Others() As String
            Get
                Return ResourceManager.GetString("Others", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Overdue_After_Days() As String
            Get
                Return ResourceManager.GetString("Overdue After Days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Overtime() As String
            Get
                Return ResourceManager.GetString("Overtime", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Package_() As String
            Get
                Return ResourceManager.GetString("Package:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Package_Plan_() As String
            Get
                Return ResourceManager.GetString("Package Plan:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Page_Description() As String
            Get
                Return ResourceManager.GetString("Page Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Page_Permissions() As String
            Get
                Return ResourceManager.GetString("Page Permissions", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Page_Size() As String
            Get
                Return ResourceManager.GetString("Page Size", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Page_Size_() As String
            Get
                Return ResourceManager.GetString("Page Size:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Paid() As String
            Get
                Return ResourceManager.GetString("Paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Paid_() As String
            Get
                Return ResourceManager.GetString("Paid:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Parent_() As String
            Get
                Return ResourceManager.GetString("Parent:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Parent_Task_() As String
            Get
                Return ResourceManager.GetString("Parent Task:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Parent_Task_Code() As String
            Get
                Return ResourceManager.GetString("Parent Task Code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Parent_Task_Name() As String
            Get
                Return ResourceManager.GetString("Parent Task Name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Parking() As String
            Get
                Return ResourceManager.GetString("Parking", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Part_time_Hourly() As String
            Get
                Return ResourceManager.GetString("Part-time Hourly", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Part_time_Salaried() As String
            Get
                Return ResourceManager.GetString("Part-time Salaried", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Party_Name_() As String
            Get
                Return ResourceManager.GetString("Party Name:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PartyName() As String
            Get
                Return ResourceManager.GetString("PartyName", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PartyNick() As String
            Get
                Return ResourceManager.GetString("PartyNick", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Password() As String
            Get
                Return ResourceManager.GetString("Password", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Password_() As String
            Get
                Return ResourceManager.GetString("Password:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Pause_Timer() As String
            Get
                Return ResourceManager.GetString("Pause Timer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Payment_Method() As String
            Get
                Return ResourceManager.GetString("Payment Method", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Payment_Method_() As String
            Get
                Return ResourceManager.GetString("Payment Method:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Payment_Method_Information() As String
            Get
                Return ResourceManager.GetString("Payment Method Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Per_Hour() As String
            Get
                Return ResourceManager.GetString("Per Hour", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Percentage() As String
            Get
                Return ResourceManager.GetString("Percentage", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Period() As String
            Get
                Return ResourceManager.GetString("Period", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Period_Type() As String
            Get
                Return ResourceManager.GetString("Period Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Period_View() As String
            Get
                Return ResourceManager.GetString("Period View", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Permissions() As String
            Get
                Return ResourceManager.GetString("Permissions", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Personal_Information() As String
            Get
                Return ResourceManager.GetString("Personal Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Personal_Leave() As String
            Get
                Return ResourceManager.GetString("Personal Leave", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Personal_Profile() As String
            Get
                Return ResourceManager.GetString("Personal Profile", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Petrol() As String
            Get
                Return ResourceManager.GetString("Petrol", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Phone__() As String
            Get
                Return ResourceManager.GetString("Phone #", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Phone_No() As String
            Get
                Return ResourceManager.GetString("Phone No", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Please_Select_a_Task() As String
            Get
                Return ResourceManager.GetString("Please Select a Task", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Please_select_employee_() As String
            Get
                Return ResourceManager.GetString("Please select employee.", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PO_Number() As String
            Get
                Return ResourceManager.GetString("PO Number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PO_Number_() As String
            Get
                Return ResourceManager.GetString("PO Number:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PO_Number__() As String
            Get
                Return ResourceManager.GetString("PO Number :", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Policy_Earn_Reset_Autid_Action() As String
            Get
                Return ResourceManager.GetString("Policy Earn/Reset Autid Action", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Policy_Executed_Date() As String
            Get
                Return ResourceManager.GetString("Policy Executed Date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Policy_Execution_Type() As String
            Get
                Return ResourceManager.GetString("Policy Execution Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Populate_Conformation_Message_Invoice() As String
            Get
                Return ResourceManager.GetString("Populate_Conformation_Message_Invoice", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Populate_Un_Billed_Records() As String
            Get
                Return ResourceManager.GetString("Populate Un-Billed Records", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Preferences() As String
            Get
                Return ResourceManager.GetString("Preferences", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Prefix() As String
            Get
                Return ResourceManager.GetString("Prefix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Prefix_() As String
            Get
                Return ResourceManager.GetString("Prefix:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Preiod() As String
            Get
                Return ResourceManager.GetString("Preiod", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Present_Days() As String
            Get
                Return ResourceManager.GetString("Present Days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Previous_Date() As String
            Get
                Return ResourceManager.GetString("Previous Date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Previous_Week() As String
            Get
                Return ResourceManager.GetString("Previous Week", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Print() As String
            Get
                Return ResourceManager.GetString("Print", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Print_Invoice() As String
            Get
                Return ResourceManager.GetString("Print Invoice", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Priorities() As String
            Get
                Return ResourceManager.GetString("Priorities", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Priority() As String
            Get
                Return ResourceManager.GetString("Priority", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Priority_() As String
            Get
                Return ResourceManager.GetString("Priority:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property priority_information() As String
            Get
                Return ResourceManager.GetString("priority information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Priority_Information_() As String
            Get
                Return ResourceManager.GetString("Priority Information:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Priority_List() As String
            Get
                Return ResourceManager.GetString("Priority List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Priority_Order_() As String
            Get
                Return ResourceManager.GetString("Priority Order:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Proceed() As String
            Get
                Return ResourceManager.GetString("Proceed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Proceed_text() As String
            Get
                Return ResourceManager.GetString("Proceed_text", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Profile_Picture() As String
            Get
                Return ResourceManager.GetString("Profile Picture", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Profit() As String
            Get
                Return ResourceManager.GetString("Profit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Profit__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Profit (BaseCurrency)", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project() As String
            Get
                Return ResourceManager.GetString("Project", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_() As String
            Get
                Return ResourceManager.GetString("Project:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project___Task_Setup() As String
            Get
                Return ResourceManager.GetString("Project / Task Setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Activity_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Project Activity Summary Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Admin() As String
            Get
                Return ResourceManager.GetString("Project Admin", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Administration() As String
            Get
                Return ResourceManager.GetString("Project Administration", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_And_Employee_Information() As String
            Get
                Return ResourceManager.GetString("Project And Employee Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Project Billing Rate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Billing_Rate_Type() As String
            Get
                Return ResourceManager.GetString("Project Billing Rate Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Billing_Type() As String
            Get
                Return ResourceManager.GetString("Project Billing Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Billing_Type_() As String
            Get
                Return ResourceManager.GetString("Project Billing Type:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Client() As String
            Get
                Return ResourceManager.GetString("Project/Client", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Code() As String
            Get
                Return ResourceManager.GetString("Project Code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Code_() As String
            Get
                Return ResourceManager.GetString("Project Code:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Code_Prefix_() As String
            Get
                Return ResourceManager.GetString("Project Code Prefix:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Cost_And_Revenue_Report() As String
            Get
                Return ResourceManager.GetString("Project Cost And Revenue Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Cost_Report() As String
            Get
                Return ResourceManager.GetString("Project Cost Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Deadline() As String
            Get
                Return ResourceManager.GetString("Project Deadline", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Description() As String
            Get
                Return ResourceManager.GetString("Project Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Description_() As String
            Get
                Return ResourceManager.GetString("Project Description:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Employee_List() As String
            Get
                Return ResourceManager.GetString("Project Employee List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Employees() As String
            Get
                Return ResourceManager.GetString("Project Employees", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Expense_Detail_Report() As String
            Get
                Return ResourceManager.GetString("Project Expense Detail Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Gantt_View() As String
            Get
                Return ResourceManager.GetString("Project Gantt View", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Id() As String
            Get
                Return ResourceManager.GetString("Project Id", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Id_() As String
            Get
                Return ResourceManager.GetString("Project Id:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Information() As String
            Get
                Return ResourceManager.GetString("Project Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_List() As String
            Get
                Return ResourceManager.GetString("Project List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_List_Of_All_Projects_Defined_By_Account() As String
            Get
                Return ResourceManager.GetString("Project_List_Of_All_Projects_Defined_By_Account", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_List_Report() As String
            Get
                Return ResourceManager.GetString("Project List Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Management() As String
            Get
                Return ResourceManager.GetString("Project Management", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Manager() As String
            Get
                Return ResourceManager.GetString("Project Manager", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Manager_() As String
            Get
                Return ResourceManager.GetString("Project Manager:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Manager_Pages() As String
            Get
                Return ResourceManager.GetString("Project Manager Pages", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Manager_Reports() As String
            Get
                Return ResourceManager.GetString("Project Manager Reports", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Manager_Time_Off_Approvals() As String
            Get
                Return ResourceManager.GetString("Project Manager Time Off Approvals", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Milestone() As String
            Get
                Return ResourceManager.GetString("Project Milestone", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Milestone_Information() As String
            Get
                Return ResourceManager.GetString("Project Milestone Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Milestone_List() As String
            Get
                Return ResourceManager.GetString("Project Milestone List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Milestones() As String
            Get
                Return ResourceManager.GetString("Project Milestones", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Name() As String
            Get
                Return ResourceManager.GetString("Project Name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Name_() As String
            Get
                Return ResourceManager.GetString("Project Name:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Preferences() As String
            Get
                Return ResourceManager.GetString("Project Preferences", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Reports() As String
            Get
                Return ResourceManager.GetString("Project Reports", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Role() As String
            Get
                Return ResourceManager.GetString("Project Role", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Roles() As String
            Get
                Return ResourceManager.GetString("Project Roles", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Setup() As String
            Get
                Return ResourceManager.GetString("Project Setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Start_Date() As String
            Get
                Return ResourceManager.GetString("Project Start Date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Status() As String
            Get
                Return ResourceManager.GetString("Project Status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Status_() As String
            Get
                Return ResourceManager.GetString("Project Status:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task() As String
            Get
                Return ResourceManager.GetString("Project Task", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_Attachment() As String
            Get
                Return ResourceManager.GetString("Project Task Attachment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_Attachment_Information() As String
            Get
                Return ResourceManager.GetString("Project Task Attachment Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_Employee() As String
            Get
                Return ResourceManager.GetString("Project Task Employee", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_Employee_Report() As String
            Get
                Return ResourceManager.GetString("Project Task Employee Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_Information() As String
            Get
                Return ResourceManager.GetString("Project Task Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_List() As String
            Get
                Return ResourceManager.GetString("Project Task List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Task_Name_() As String
            Get
                Return ResourceManager.GetString("Project Task Name:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Tasks() As String
            Get
                Return ResourceManager.GetString("Project Tasks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Tasks_() As String
            Get
                Return ResourceManager.GetString("Project Tasks:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Team() As String
            Get
                Return ResourceManager.GetString("Project Team", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Team_Report() As String
            Get
                Return ResourceManager.GetString("Project Team Report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Template() As String
            Get
                Return ResourceManager.GetString("Project Template", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Template_() As String
            Get
                Return ResourceManager.GetString("Project Template:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Template_Information() As String
            Get
                Return ResourceManager.GetString("Project Template Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Template_List() As String
            Get
                Return ResourceManager.GetString("Project Template List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Templates() As String
            Get
                Return ResourceManager.GetString("Project Templates", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Type() As String
            Get
                Return ResourceManager.GetString("Project Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Type_() As String
            Get
                Return ResourceManager.GetString("Project Type:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Type_Information() As String
            Get
                Return ResourceManager.GetString("Project Type Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Type_Information_() As String
            Get
                Return ResourceManager.GetString("Project Type Information:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Type_List() As String
            Get
                Return ResourceManager.GetString("Project Type List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Project_Types() As String
            Get
                Return ResourceManager.GetString("Project Types", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Projects() As String
            Get
                Return ResourceManager.GetString("Projects", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Projects_() As String
            Get
                Return ResourceManager.GetString("Projects:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PROJECTS1() As String
            Get
                Return ResourceManager.GetString("PROJECTS1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ProjectType() As String
            Get
                Return ResourceManager.GetString("ProjectType", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Provide_Your_Information() As String
            Get
                Return ResourceManager.GetString("Provide Your Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PST() As String
            Get
                Return ResourceManager.GetString("PST", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PST_() As String
            Get
                Return ResourceManager.GetString("PST:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Quantity() As String
            Get
                Return ResourceManager.GetString("Quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Quantity_() As String
            Get
                Return ResourceManager.GetString("Quantity:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Quantity_Caption() As String
            Get
                Return ResourceManager.GetString("Quantity Caption", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Quantity_Caption_() As String
            Get
                Return ResourceManager.GetString("Quantity Caption:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Quickbooks__IIF_() As String
            Get
                Return ResourceManager.GetString("Quickbooks (IIF)", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rate() As String
            Get
                Return ResourceManager.GetString("Rate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rate_() As String
            Get
                Return ResourceManager.GetString("Rate:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reimburse() As String
            Get
                Return ResourceManager.GetString("Reimburse", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reimburse_() As String
            Get
                Return ResourceManager.GetString("Reimburse:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reimbursement() As String
            Get
                Return ResourceManager.GetString("Reimbursement", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reimbursement_Currency_() As String
            Get
                Return ResourceManager.GetString("Reimbursement Currency:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reimbursement_Status_() As String
            Get
                Return ResourceManager.GetString("Reimbursement Status:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected() As String
            Get
                Return ResourceManager.GetString("Rejected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_() As String
            Get
                Return ResourceManager.GetString("Rejected:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_By__() As String
            Get
                Return ResourceManager.GetString("Rejected By :", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_By_Employee_Name() As String
            Get
                Return ResourceManager.GetString("Rejected By Employee Name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_Date() As String
            Get
                Return ResourceManager.GetString("Rejected Date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_Hours() As String
            Get
                Return ResourceManager.GetString("Rejected Hours", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_On() As String
            Get
                Return ResourceManager.GetString("Rejected On", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Rejected_On__() As String
            Get
                Return ResourceManager.GetString("Rejected On :", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_By_() As String
            Get
                Return ResourceManager.GetString("Report By:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Category_() As String
            Get
                Return ResourceManager.GetString("Report Category:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Column() As String
            Get
                Return ResourceManager.GetString("Report Column", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_DataSource() As String
            Get
                Return ResourceManager.GetString("Report DataSource", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Datasource_() As String
            Get
                Return ResourceManager.GetString("Report Datasource:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Definition() As String
            Get
                Return ResourceManager.GetString("Report Definition", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Definition_Information() As String
            Get
                Return ResourceManager.GetString("Report Definition Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Description_() As String
            Get
                Return ResourceManager.GetString("Report Description:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Design() As String
            Get
                Return ResourceManager.GetString("Report Design", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Footer_() As String
            Get
                Return ResourceManager.GetString("Report Footer:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_for_generating_summary_of_employee_leaves_like_sick_leave__casual_leave_etc_in_specified_range_() As String
            Get
                Return ResourceManager.GetString("Report for generating summary of employee leaves like sick leave, casual leave etc i" & _ 
                        "n specified range.", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_for_generating_summary_of_employee_leaves_like_sick_leave_casual_leave_etc_in_specified_range_() As String
            Get
                Return ResourceManager.GetString("Report for generating summary of employee leaves like sick leave casual leave etc in" & _ 
                        " specified range.", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Header_() As String
            Get
                Return ResourceManager.GetString("Report Header:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Id_() As String
            Get
                Return ResourceManager.GetString("Report Id:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Information() As String
            Get
                Return ResourceManager.GetString("Report Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Name() As String
            Get
                Return ResourceManager.GetString("Report Name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Name_() As String
            Get
                Return ResourceManager.GetString("Report Name:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Permission() As String
            Get
                Return ResourceManager.GetString("Report Permission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Title_() As String
            Get
                Return ResourceManager.GetString("Report Title:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Report_Type_() As String
            Get
                Return ResourceManager.GetString("Report Type:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property REPORTS1() As String
            Get
                Return ResourceManager.GetString("REPORTS1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Request_Required() As String
            Get
                Return ResourceManager.GetString("Request Required", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Required() As String
            Get
                Return ResourceManager.GetString("Required", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset() As String
            Get
                Return ResourceManager.GetString("Reset", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_at() As String
            Get
                Return ResourceManager.GetString("Reset at", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_Hours() As String
            Get
                Return ResourceManager.GetString("Reset Hours", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_Password() As String
            Get
                Return ResourceManager.GetString("Reset Password", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_Period() As String
            Get
                Return ResourceManager.GetString("Reset Period", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_Policy() As String
            Get
                Return ResourceManager.GetString("Reset Policy", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_To_Hours() As String
            Get
                Return ResourceManager.GetString("Reset To Hours", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_To_Zero() As String
            Get
                Return ResourceManager.GetString("Reset To Zero", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reset_Type() As String
            Get
                Return ResourceManager.GetString("Reset Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Resigned() As String
            Get
                Return ResourceManager.GetString("Resigned", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Role() As String
            Get
                Return ResourceManager.GetString("Role", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Role_() As String
            Get
                Return ResourceManager.GetString("Role:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Role_Information() As String
            Get
                Return ResourceManager.GetString("Role Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Role_List() As String
            Get
                Return ResourceManager.GetString("Role List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Role_Permissions() As String
            Get
                Return ResourceManager.GetString("Role Permissions", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Role_Wise_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Role Wise Billing Rate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Roles() As String
            Get
                Return ResourceManager.GetString("Roles", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Root_Level() As String
            Get
                Return ResourceManager.GetString("Root Level", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Sat() As String
            Get
                Return ResourceManager.GetString("Sat", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Saturday() As String
            Get
                Return ResourceManager.GetString("Saturday", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Save_cofirmation() As String
            Get
                Return ResourceManager.GetString("Save_cofirmation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Save_Confirmation_DayView() As String
            Get
                Return ResourceManager.GetString("Save_Confirmation_DayView", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Save_Confirmation_Invoice() As String
            Get
                Return ResourceManager.GetString("Save_Confirmation_Invoice", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Save_text() As String
            Get
                Return ResourceManager.GetString("Save_text", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Scheduled_Email_Send_Time() As String
            Get
                Return ResourceManager.GetString("Scheduled Email Send Time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Scheduled_Email_Sent_Time() As String
            Get
                Return ResourceManager.GetString("Scheduled Email Sent Time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Search() As String
            Get
                Return ResourceManager.GetString("Search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Search_Employees_() As String
            Get
                Return ResourceManager.GetString("Search Employees:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Search_Parameter() As String
            Get
                Return ResourceManager.GetString("Search Parameter", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Search_Parameters() As String
            Get
                Return ResourceManager.GetString("Search Parameters", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property [Select]() As String
            Get
                Return ResourceManager.GetString("Select", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Assigned_To_() As String
            Get
                Return ResourceManager.GetString("Select Assigned To:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Datasource_() As String
            Get
                Return ResourceManager.GetString("Select Datasource:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Employee() As String
            Get
                Return ResourceManager.GetString("Select Employee", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Employee_() As String
            Get
                Return ResourceManager.GetString("Select Employee:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Option() As String
            Get
                Return ResourceManager.GetString("Select Option", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Project_() As String
            Get
                Return ResourceManager.GetString("Select Project:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Project_Tasks() As String
            Get
                Return ResourceManager.GetString("Select Project Tasks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Role() As String
            Get
                Return ResourceManager.GetString("Select Role", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Select_Tasks() As String
            Get
                Return ResourceManager.GetString("Select Tasks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Selected() As String
            Get
                Return ResourceManager.GetString("Selected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Selected_text() As String
            Get
                Return ResourceManager.GetString("Selected_text", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
