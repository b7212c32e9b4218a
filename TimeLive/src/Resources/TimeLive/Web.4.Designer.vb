Namespace Resources.TimeLive

    Partial Public Class Web

        Public Shared ReadOnly Property List___View() As String
            Get
                Return ResourceManager.GetString("List / View", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Location() As String
            Get
                Return ResourceManager.GetString("Location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Location_() As String
            Get
                Return ResourceManager.GetString("Location:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Location_Id() As String
            Get
                Return ResourceManager.GetString("Location Id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Location_Information() As String
            Get
                Return ResourceManager.GetString("Location Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Location_List() As String
            Get
                Return ResourceManager.GetString("Location List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Location_Name() As String
            Get
                Return ResourceManager.GetString("Location Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LocationListOfAllLocationDefinedByAccount() As String
            Get
                Return ResourceManager.GetString("LocationListOfAllLocationDefinedByAccount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Locations() As String
            Get
                Return ResourceManager.GetString("Locations", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Lock_In_Approval_Records() As String
            Get
                Return ResourceManager.GetString("Lock In-Approval Records", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Lock_Submitted_Records() As String
            Get
                Return ResourceManager.GetString("Lock Submitted Records", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoggedIn_As_() As String
            Get
                Return ResourceManager.GetString("LoggedIn As:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Login() As String
            Get
                Return ResourceManager.GetString("Login", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Login_() As String
            Get
                Return ResourceManager.GetString("Login:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Login___Employee_Information() As String
            Get
                Return ResourceManager.GetString("Login / Employee Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Login_Email_Address() As String
            Get
                Return ResourceManager.GetString("Login Email Address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Login_Email_Address_() As String
            Get
                Return ResourceManager.GetString("Login Email Address:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Login_Information() As String
            Get
                Return ResourceManager.GetString("Login Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Logo_size__180x50__px() As String
            Get
                Return ResourceManager.GetString("Logo size (180x50) px", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Logout() As String
            Get
                Return ResourceManager.GetString("Logout", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Low() As String
            Get
                Return ResourceManager.GetString("Low", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Machine_Key_() As String
            Get
                Return ResourceManager.GetString("Machine Key:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Machine_Name_() As String
            Get
                Return ResourceManager.GetString("Machine Name:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Manage() As String
            Get
                Return ResourceManager.GetString("Manage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Manage_Project() As String
            Get
                Return ResourceManager.GetString("Manage Project", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Manage_Terminology() As String
            Get
                Return ResourceManager.GetString("Manage Terminology", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Manual_Activation() As String
            Get
                Return ResourceManager.GetString("Manual Activation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Marketing() As String
            Get
                Return ResourceManager.GetString("Marketing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Master_Card() As String
            Get
                Return ResourceManager.GetString("Master Card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximum_Available() As String
            Get
                Return ResourceManager.GetString("Maximum Available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximum_Hours_Per_Day() As String
            Get
                Return ResourceManager.GetString("Maximum Hours Per Day", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximum_Hours_Per_Week() As String
            Get
                Return ResourceManager.GetString("Maximum Hours Per Week", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximum_Length_() As String
            Get
                Return ResourceManager.GetString("Maximum Length:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximum_Value_() As String
            Get
                Return ResourceManager.GetString("Maximum Value:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Medical() As String
            Get
                Return ResourceManager.GetString("Medical", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Medium() As String
            Get
                Return ResourceManager.GetString("Medium", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Middle_Name() As String
            Get
                Return ResourceManager.GetString("Middle Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Middle_Name_() As String
            Get
                Return ResourceManager.GetString("Middle Name:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestone() As String
            Get
                Return ResourceManager.GetString("Milestone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestone_() As String
            Get
                Return ResourceManager.GetString("Milestone:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestone_Date() As String
            Get
                Return ResourceManager.GetString("Milestone Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestone_Date_() As String
            Get
                Return ResourceManager.GetString("Milestone Date:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestone_Description() As String
            Get
                Return ResourceManager.GetString("Milestone Description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestone_Description_() As String
            Get
                Return ResourceManager.GetString("Milestone Description:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Milestones() As String
            Get
                Return ResourceManager.GetString("Milestones", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minimum_Hours_Per_Day() As String
            Get
                Return ResourceManager.GetString("Minimum Hours Per Day", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minimum_Hours_Per_Week() As String
            Get
                Return ResourceManager.GetString("Minimum Hours Per Week", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minimum_Value_() As String
            Get
                Return ResourceManager.GetString("Minimum Value:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minutes() As String
            Get
                Return ResourceManager.GetString("Minutes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Miss() As String
            Get
                Return ResourceManager.GetString("Miss", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MobilePhoneNo() As String
            Get
                Return ResourceManager.GetString("MobilePhoneNo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Module_Name() As String
            Get
                Return ResourceManager.GetString("Module Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Mon() As String
            Get
                Return ResourceManager.GetString("Mon", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Monday() As String
            Get
                Return ResourceManager.GetString("Monday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Month_No() As String
            Get
                Return ResourceManager.GetString("Month No", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Month_No_() As String
            Get
                Return ResourceManager.GetString("Month No.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Monthly() As String
            Get
                Return ResourceManager.GetString("Monthly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Move_Down() As String
            Get
                Return ResourceManager.GetString("Move Down", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Move_Up() As String
            Get
                Return ResourceManager.GetString("Move Up", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Mr_() As String
            Get
                Return ResourceManager.GetString("Mr.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Mrs_() As String
            Get
                Return ResourceManager.GetString("Mrs.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My() As String
            Get
                Return ResourceManager.GetString("My", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Area() As String
            Get
                Return ResourceManager.GetString("My Area", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MY_AREA_CAPS() As String
            Get
                Return ResourceManager.GetString("MY AREA CAPS", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Dashboard() As String
            Get
                Return ResourceManager.GetString("My Dashboard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Expense_Entries() As String
            Get
                Return ResourceManager.GetString("My Expense Entries", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Expense_Sheet() As String
            Get
                Return ResourceManager.GetString("My Expense Sheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Open_Timesheet_Periods() As String
            Get
                Return ResourceManager.GetString("My Open Timesheet Periods", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Periods() As String
            Get
                Return ResourceManager.GetString("My Periods", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Preferences() As String
            Get
                Return ResourceManager.GetString("My Preferences", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Profile() As String
            Get
                Return ResourceManager.GetString("My Profile", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Projects() As String
            Get
                Return ResourceManager.GetString("My Projects", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Projects_Expense_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("My Projects Expense Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Projects_Time_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("My Projects Time Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Reported_Tasks() As String
            Get
                Return ResourceManager.GetString("My Reported Tasks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Reports() As String
            Get
                Return ResourceManager.GetString("My Reports", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Request_Approval() As String
            Get
                Return ResourceManager.GetString("My Request Approval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Sub_Ordinates() As String
            Get
                Return ResourceManager.GetString("My Sub-Ordinates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Task_List() As String
            Get
                Return ResourceManager.GetString("My Task List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Task_Summary() As String
            Get
                Return ResourceManager.GetString("My Task Summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Tasks() As String
            Get
                Return ResourceManager.GetString("My Tasks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Team_Expense_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("My Team Expense Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Team_Time_Entry_Approvals_() As String
            Get
                Return ResourceManager.GetString("My Team Time Entry Approvals:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Teams() As String
            Get
                Return ResourceManager.GetString("My Teams", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Time_Off() As String
            Get
                Return ResourceManager.GetString("My Time Off", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Time_Off_Request() As String
            Get
                Return ResourceManager.GetString("My Time Off Request", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property My_Timesheet() As String
            Get
                Return ResourceManager.GetString("My Timesheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MYAREA() As String
            Get
                Return ResourceManager.GetString("MYAREA", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Name() As String
            Get
                Return ResourceManager.GetString("Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Name_() As String
            Get
                Return ResourceManager.GetString("Name:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Net_Amount() As String
            Get
                Return ResourceManager.GetString("Net Amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Net_Amount_() As String
            Get
                Return ResourceManager.GetString("Net Amount:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Net_Amount___() As String
            Get
                Return ResourceManager.GetString("Net Amount ()", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Net_Amount__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Net Amount (BaseCurrency)", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NetAmount() As String
            Get
                Return ResourceManager.GetString("NetAmount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property New_text() As String
            Get
                Return ResourceManager.GetString("New_text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property New_Value() As String
            Get
                Return ResourceManager.GetString("New Value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Next_Date() As String
            Get
                Return ResourceManager.GetString("Next Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Next_Week() As String
            Get
                Return ResourceManager.GetString("Next Week", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property No__Of_Blank_Rows_In_TimeSheet() As String
            Get
                Return ResourceManager.GetString("No. Of Blank Rows In TimeSheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property No_Of_Blank_Rows_In_Timesheet() As String
            Get
                Return ResourceManager.GetString("No Of Blank Rows In Timesheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Non_billable_Hours() As String
            Get
                Return ResourceManager.GetString("Non-billable Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Non_Billable_Total_Hours() As String
            Get
                Return ResourceManager.GetString("Non-Billable Total Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Non_Reimbursement() As String
            Get
                Return ResourceManager.GetString("Non Reimbursement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Non_working_day() As String
            Get
                Return ResourceManager.GetString("Non-working day", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property None() As String
            Get
                Return ResourceManager.GetString("None", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Not_Approved() As String
            Get
                Return ResourceManager.GetString("Not Approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Not_Billed() As String
            Get
                Return ResourceManager.GetString("Not Billed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Not_Entered() As String
            Get
                Return ResourceManager.GetString("Not Entered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Not_Submitted() As String
            Get
                Return ResourceManager.GetString("Not Submitted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Not_Submitted_() As String
            Get
                Return ResourceManager.GetString("Not Submitted:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Note___Approval_Not_Required_For_This_Time_Entry() As String
            Get
                Return ResourceManager.GetString("Note : Approval Not Required For This Time Entry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Note___Approved() As String
            Get
                Return ResourceManager.GetString("Note : Approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Note___Not_Submitted___Waiting_For_Submit() As String
            Get
                Return ResourceManager.GetString("Note : Not Submitted - Waiting For Submit", resourceCulture)
            End Get
        End Property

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
                Return ResourceManager.GetString("Notification of events / reports via email in order to update users without signing in s" & _
                        "ystem", resourceCulture)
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

        Public Shared ReadOnly Property Options_() As String
            Get
                Return ResourceManager.GetString("Options:", resourceCulture)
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

        Public Shared ReadOnly Property Others() As String
            Get
                Return ResourceManager.GetString("Others", resourceCulture)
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
    End Class
End Namespace
