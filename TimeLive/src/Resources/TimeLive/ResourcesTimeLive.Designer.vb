Namespace Resources.TimeLive
Partial Public Class Resource

    Public Shared ReadOnly Property EMailAddress() As String
        Get
            Return ResourceManager.GetString("EMailAddress", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employed() As String
        Get
            Return ResourceManager.GetString("Employed", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee() As String
        Get
            Return ResourceManager.GetString("Employee", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_() As String
        Get
            Return ResourceManager.GetString("Employee:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Absence_Detail_Report() As String
        Get
            Return ResourceManager.GetString("Employee Absence Detail Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Add_Notification() As String
        Get
            Return ResourceManager.GetString("Employee Add Notification", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Attendance() As String
        Get
            Return ResourceManager.GetString("Employee Attendance", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Attendance_Information() As String
        Get
            Return ResourceManager.GetString("Employee Attendance Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Attendance_List() As String
        Get
            Return ResourceManager.GetString("Employee Attendance List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Attendance_Summary_Report() As String
        Get
            Return ResourceManager.GetString("Employee Attendance Summary Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Code() As String
        Get
            Return ResourceManager.GetString("Employee Code", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Code_() As String
        Get
            Return ResourceManager.GetString("Employee Code:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Cost() As String
        Get
            Return ResourceManager.GetString("Employee Cost", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Cost__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Employee Cost (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Id() As String
        Get
            Return ResourceManager.GetString("Employee Id", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Information() As String
        Get
            Return ResourceManager.GetString("Employee Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_List() As String
        Get
            Return ResourceManager.GetString("Employee List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_List_Report() As String
        Get
            Return ResourceManager.GetString("Employee List Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Manager() As String
        Get
            Return ResourceManager.GetString("Employee Manager", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Manager_() As String
        Get
            Return ResourceManager.GetString("Employee Manager:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Manager_Expense_Entry_Approvals() As String
        Get
            Return ResourceManager.GetString("Employee Manager Expense Entry Approvals", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Manager_Time_Entry_Approvals() As String
        Get
            Return ResourceManager.GetString("Employee Manager Time Entry Approvals", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Manager_Time_Off_Approvals() As String
        Get
            Return ResourceManager.GetString("Employee Manager Time Off Approvals", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Name() As String
        Get
            Return ResourceManager.GetString("Employee Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Name_() As String
        Get
            Return ResourceManager.GetString("Employee Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Project() As String
        Get
            Return ResourceManager.GetString("Employee Project", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Project_Utilization_Report() As String
        Get
            Return ResourceManager.GetString("Employee Project Utilization Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Rate() As String
        Get
            Return ResourceManager.GetString("Employee Rate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Rate_() As String
        Get
            Return ResourceManager.GetString("Employee Rate:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Rate__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Employee Rate (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Rate_Currency() As String
        Get
            Return ResourceManager.GetString("Employee Rate Currency", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Rate_Currency_() As String
        Get
            Return ResourceManager.GetString("Employee Rate Currency:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Status_() As String
        Get
            Return ResourceManager.GetString("Employee Status:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Time_Of_Policy_() As String
        Get
            Return ResourceManager.GetString("Employee Time Of Policy:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Time_off() As String
        Get
            Return ResourceManager.GetString("Employee Time off", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Time_Off_Audit() As String
        Get
            Return ResourceManager.GetString("Employee Time Off Audit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Time_Off_Detail() As String
        Get
            Return ResourceManager.GetString("Employee Time Off Detail", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Timesheet_Submission_Status_Report() As String
        Get
            Return ResourceManager.GetString("Employee Timesheet Submission Status Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Type() As String
        Get
            Return ResourceManager.GetString("Employee Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Type_() As String
        Get
            Return ResourceManager.GetString("Employee Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Type_Information() As String
        Get
            Return ResourceManager.GetString("Employee Type Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Type_List() As String
        Get
            Return ResourceManager.GetString("Employee Type List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employee_Types() As String
        Get
            Return ResourceManager.GetString("Employee Types", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EmployeeList_ListOfAllEmployeesDefinedByAccount() As String
        Get
            Return ResourceManager.GetString("EmployeeList-ListOfAllEmployeesDefinedByAccount", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employees() As String
        Get
            Return ResourceManager.GetString("Employees", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Employees_() As String
        Get
            Return ResourceManager.GetString("Employees:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Enable___Disable() As String
        Get
            Return ResourceManager.GetString("Enable / Disable", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Enable_Balance_Validation_For_Time_Off_() As String
        Get
            Return ResourceManager.GetString("Enable Balance Validation For Time Off:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Enable_Disable() As String
        Get
            Return ResourceManager.GetString("Enable Disable", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Enable_Offline_Timesheet_() As String
        Get
            Return ResourceManager.GetString("Enable Offline Timesheet:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Enabled() As String
        Get
            Return ResourceManager.GetString("Enabled", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property End_Date() As String
        Get
            Return ResourceManager.GetString("End Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property End_Date_() As String
        Get
            Return ResourceManager.GetString("End Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property End_Time() As String
        Get
            Return ResourceManager.GetString("End Time", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property End_Timer() As String
        Get
            Return ResourceManager.GetString("End Timer", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property End_Timer_and_Save() As String
        Get
            Return ResourceManager.GetString("End Timer and Save", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EndTime() As String
        Get
            Return ResourceManager.GetString("EndTime", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Entered() As String
        Get
            Return ResourceManager.GetString("Entered", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Entertainment() As String
        Get
            Return ResourceManager.GetString("Entertainment", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Entity_Type() As String
        Get
            Return ResourceManager.GetString("Entity Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Entry_View_Type() As String
        Get
            Return ResourceManager.GetString("Entry View Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Amount__Base_Currency_() As String
        Get
            Return ResourceManager.GetString("Estimated Amount (Base Currency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Cost() As String
        Get
            Return ResourceManager.GetString("Estimated Cost", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Cost_() As String
        Get
            Return ResourceManager.GetString("Estimated Cost:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Cost__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Estimated Cost (BaseCurrency)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Duration() As String
        Get
            Return ResourceManager.GetString("Estimated Duration", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Hours_() As String
        Get
            Return ResourceManager.GetString("Estimated Hours:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Time() As String
        Get
            Return ResourceManager.GetString("Estimated Time", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimated_Time__Hours__() As String
        Get
            Return ResourceManager.GetString("Estimated Time (Hours):", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimates() As String
        Get
            Return ResourceManager.GetString("Estimates", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Estimates_() As String
        Get
            Return ResourceManager.GetString("Estimates:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Euro_Member_Countries() As String
        Get
            Return ResourceManager.GetString("Euro Member Countries", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Exchange_Rate() As String
        Get
            Return ResourceManager.GetString("Exchange Rate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Exchange_Rate_() As String
        Get
            Return ResourceManager.GetString("Exchange Rate:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Exchange_Rate_History() As String
        Get
            Return ResourceManager.GetString("Exchange Rate History", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Exchange_Rate_Information() As String
        Get
            Return ResourceManager.GetString("Exchange Rate Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Exchange_Rate_List() As String
        Get
            Return ResourceManager.GetString("Exchange Rate List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Executed_Date() As String
        Get
            Return ResourceManager.GetString("Executed Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Execution_Type() As String
        Get
            Return ResourceManager.GetString("Execution Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense() As String
        Get
            Return ResourceManager.GetString("Expense", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_() As String
        Get
            Return ResourceManager.GetString("Expense:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Approval() As String
        Get
            Return ResourceManager.GetString("Expense Approval", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Approval_Activity() As String
        Get
            Return ResourceManager.GetString("Expense Approval Activity", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Approval_Detail() As String
        Get
            Return ResourceManager.GetString("Expense Approval Detail", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Approval_Type() As String
        Get
            Return ResourceManager.GetString("Expense Approval Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Approval_Type_() As String
        Get
            Return ResourceManager.GetString("Expense Approval Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Attachment_Report() As String
        Get
            Return ResourceManager.GetString("Expense Attachment Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Attachment_Report_() As String
        Get
            Return ResourceManager.GetString("Expense Attachment Report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Billing_List() As String
        Get
            Return ResourceManager.GetString("Expense Billing List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Billing_Worksheet() As String
        Get
            Return ResourceManager.GetString("Expense Billing Worksheet", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_By_Client_Report() As String
        Get
            Return ResourceManager.GetString("Expense By Client Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_By_Clients_Report() As String
        Get
            Return ResourceManager.GetString("Expense By Clients Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Description() As String
        Get
            Return ResourceManager.GetString("Expense Description", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry() As String
        Get
            Return ResourceManager.GetString("Expense Entry", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Approval() As String
        Get
            Return ResourceManager.GetString("Expense Entry Approval", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Approval_Activity() As String
        Get
            Return ResourceManager.GetString("Expense Entry Approval Activity", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Approved_Notification() As String
        Get
            Return ResourceManager.GetString("Expense Entry Approved Notification", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Approved_Notification_To_Approver() As String
        Get
            Return ResourceManager.GetString("Expense Entry Approved Notification To Approver", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Approver() As String
        Get
            Return ResourceManager.GetString("Expense Entry Approver", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Archive() As String
        Get
            Return ResourceManager.GetString("Expense Entry Archive", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Audit() As String
        Get
            Return ResourceManager.GetString("Expense Entry Audit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Date_() As String
        Get
            Return ResourceManager.GetString("Expense Entry Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_End_Date_() As String
        Get
            Return ResourceManager.GetString("Expense Entry End Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Id_() As String
        Get
            Return ResourceManager.GetString("Expense Entry Id:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Information() As String
        Get
            Return ResourceManager.GetString("Expense Entry Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_List() As String
        Get
            Return ResourceManager.GetString("Expense Entry List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Rejected_Notification() As String
        Get
            Return ResourceManager.GetString("Expense Entry Rejected Notification", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Rejected_Notification_To_Approver() As String
        Get
            Return ResourceManager.GetString("Expense Entry Rejected Notification To Approver", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Entry_Start_Date_() As String
        Get
            Return ResourceManager.GetString("Expense Entry Start Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Informaion() As String
        Get
            Return ResourceManager.GetString("Expense Informaion", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Information() As String
        Get
            Return ResourceManager.GetString("Expense Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_List() As String
        Get
            Return ResourceManager.GetString("Expense List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Management() As String
        Get
            Return ResourceManager.GetString("Expense Management", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Name() As String
        Get
            Return ResourceManager.GetString("Expense Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Name_() As String
        Get
            Return ResourceManager.GetString("Expense Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Name__Expense_Type_() As String
        Get
            Return ResourceManager.GetString("Expense Name (Expense Type)", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Setup() As String
        Get
            Return ResourceManager.GetString("Expense Setup", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet() As String
        Get
            Return ResourceManager.GetString("Expense Sheet", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet_Audit() As String
        Get
            Return ResourceManager.GetString("Expense Sheet Audit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet_Audit_Trail_Report() As String
        Get
            Return ResourceManager.GetString("Expense Sheet Audit Trail Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_sheet_copied_successfully_() As String
        Get
            Return ResourceManager.GetString("Expense sheet copied successfully.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet_List() As String
        Get
            Return ResourceManager.GetString("Expense Sheet List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet_Print_Footer_() As String
        Get
            Return ResourceManager.GetString("Expense Sheet Print Footer:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet_Report() As String
        Get
            Return ResourceManager.GetString("Expense Sheet Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Sheet_Status() As String
        Get
            Return ResourceManager.GetString("Expense Sheet Status", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Tracking() As String
        Get
            Return ResourceManager.GetString("Expense Tracking", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Type() As String
        Get
            Return ResourceManager.GetString("Expense Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Type_() As String
        Get
            Return ResourceManager.GetString("Expense Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Type_Information() As String
        Get
            Return ResourceManager.GetString("Expense Type Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Type_List() As String
        Get
            Return ResourceManager.GetString("Expense Type List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expense_Types() As String
        Get
            Return ResourceManager.GetString("Expense Types", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expenses() As String
        Get
            Return ResourceManager.GetString("Expenses", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EXPENSES1() As String
        Get
            Return ResourceManager.GetString("EXPENSES1", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ExpenseType() As String
        Get
            Return ResourceManager.GetString("ExpenseType", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expert_technical_support_at_any_hour_via_email_() As String
        Get
            Return ResourceManager.GetString("Expert technical support at any hour via email.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Expiry_Date_() As String
        Get
            Return ResourceManager.GetString("Expiry Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Export() As String
        Get
            Return ResourceManager.GetString("Export", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Export_Offline_Timesheet() As String
        Get
            Return ResourceManager.GetString("Export Offline Timesheet", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_User() As String
        Get
            Return ResourceManager.GetString("External User", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_User_Client() As String
        Get
            Return ResourceManager.GetString("External User Client", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_User_Client_() As String
        Get
            Return ResourceManager.GetString("External User Client:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_User_Id() As String
        Get
            Return ResourceManager.GetString("External User Id", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_User_Information() As String
        Get
            Return ResourceManager.GetString("External User Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_User_List() As String
        Get
            Return ResourceManager.GetString("External User List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property External_Users() As String
        Get
            Return ResourceManager.GetString("External Users", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ExternalUser() As String
        Get
            Return ResourceManager.GetString("ExternalUser", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fax() As String
        Get
            Return ResourceManager.GetString("Fax", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fax_() As String
        Get
            Return ResourceManager.GetString("Fax:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Feature() As String
        Get
            Return ResourceManager.GetString("Feature", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Feature_Management() As String
        Get
            Return ResourceManager.GetString("Feature Management", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Field_Name() As String
        Get
            Return ResourceManager.GetString("Field Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property File_Name() As String
        Get
            Return ResourceManager.GetString("File Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property File_Path_() As String
        Get
            Return ResourceManager.GetString("File Path:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property File_Type_() As String
        Get
            Return ResourceManager.GetString("File Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property First_Name() As String
        Get
            Return ResourceManager.GetString("First Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property First_Name_() As String
        Get
            Return ResourceManager.GetString("First Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fixed_Bid() As String
        Get
            Return ResourceManager.GetString("Fixed Bid", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fixed_Cost_() As String
        Get
            Return ResourceManager.GetString("Fixed Cost:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Food() As String
        Get
            Return ResourceManager.GetString("Food", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property For_Update() As String
        Get
            Return ResourceManager.GetString("For Update", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property For_Update_() As String
        Get
            Return ResourceManager.GetString("For Update:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Force_Password_Change_() As String
        Get
            Return ResourceManager.GetString("Force Password Change:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Forgot_Your_Password__Click_Here() As String
        Get
            Return ResourceManager.GetString("Forgot Your Password? Click Here", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Forgot_your_password__Enter_your_login_email_below__We_will_send_you_an_email_with_a_new_password_() As String
        Get
            Return ResourceManager.GetString("Forgot your password? Enter your login email below. We will send you an email with a " &
                    "new password.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula() As String
        Get
            Return ResourceManager.GetString("Formula", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula_() As String
        Get
            Return ResourceManager.GetString("Formula:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula_Field_1() As String
        Get
            Return ResourceManager.GetString("Formula Field 1", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula_Field_2() As String
        Get
            Return ResourceManager.GetString("Formula Field 2", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula_Field_3() As String
        Get
            Return ResourceManager.GetString("Formula Field 3", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula_Field_4() As String
        Get
            Return ResourceManager.GetString("Formula Field 4", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Formula_Field_5() As String
        Get
            Return ResourceManager.GetString("Formula Field 5", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FreeLite() As String
        Get
            Return ResourceManager.GetString("FreeLite", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fri() As String
        Get
            Return ResourceManager.GetString("Fri", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Friday() As String
        Get
            Return ResourceManager.GetString("Friday", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property From_Email_Address() As String
        Get
            Return ResourceManager.GetString("From Email Address", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property From_Email_Address_() As String
        Get
            Return ResourceManager.GetString("From Email Address:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property From_Email_Address__() As String
        Get
            Return ResourceManager.GetString("From Email Address :", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property From_Email_Display_Name() As String
        Get
            Return ResourceManager.GetString("From Email Display Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Full_Summary() As String
        Get
            Return ResourceManager.GetString("Full Summary", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Full_time_Hourly() As String
        Get
            Return ResourceManager.GetString("Full-time Hourly", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Full_time_Salaried() As String
        Get
            Return ResourceManager.GetString("Full-time Salaried", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fully_downloadable_on_local_server_or_individual_system_for_single_user_() As String
        Get
            Return ResourceManager.GetString("Fully downloadable on local server or individual system for single user.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Fully_Team_based_collaboration_suite() As String
        Get
            Return ResourceManager.GetString("Fully Team based collaboration suite", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Gantt() As String
        Get
            Return ResourceManager.GetString("Gantt", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Gas() As String
        Get
            Return ResourceManager.GetString("Gas", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property General_Information() As String
        Get
            Return ResourceManager.GetString("General Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property General_Preferences() As String
        Get
            Return ResourceManager.GetString("General Preferences", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generate_Attendance_detail_report_for_a_given_user_for_a_given_period__User_can_select_different_parameters_like_employee__startdate__enddate_() As String
        Get
            Return ResourceManager.GetString("Generate Attendance detail report for a given user for a given period. User can select" &
                    " different parameters like employee, startdate, enddate.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generate_Attendance_detail_report_for_a_given_user_for_a_given_period__User_can_select_different_parameters_like_employee_startdate_enddate_() As String
        Get
            Return ResourceManager.GetString("Generate Attendance detail report for a given user for a given period. User can select" &
                    " different parameters like employee startdate enddate.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generate_Expense_Sheet_Audit_Trail_Report() As String
        Get
            Return ResourceManager.GetString("Generate Expense Sheet Audit Trail Report", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generate_Timesheet_Audit_Trail() As String
        Get
            Return ResourceManager.GetString("Generate Timesheet Audit Trail", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_department_wise_timesheet_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
        Get
            Return ResourceManager.GetString("Generates a department wise timesheet report for a given user for a given time period." &
                    " The user can select the details to be included in the report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_employee_wise_project_activity_summary_report_with_expense_detail_() As String
        Get
            Return ResourceManager.GetString("Generates a employee wise project activity summary report with expense detail.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_employee_wise_project_summary_report_with_expense_detail_() As String
        Get
            Return ResourceManager.GetString("Generates a employee wise project summary report with expense detail.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_expense_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
        Get
            Return ResourceManager.GetString("Generates a expense report for a given user for a given time period. The user can selec" &
                    "t the details to be included in the report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_project_expense_detail_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
        Get
            Return ResourceManager.GetString("Generates a project expense detail report for a given user for a given time period. The" &
                    " user can select the details to be included in the report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_project_wise_billing_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
        Get
            Return ResourceManager.GetString("Generates a project wise billing report for a given user for a given time period. The u" &
                    "ser can select the details to be included in the report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_task_summary_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
        Get
            Return ResourceManager.GetString("Generates a task summary report for a given user for a given time period. The user can s" &
                    "elect the details to be included in the report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_a_timesheet_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
        Get
            Return ResourceManager.GetString("Generates a timesheet report for a given user for a given time period. The user can sele" &
                    "ct the details to be included in the report.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_employee_wise_summarize_report_for_Expense_Attachment_() As String
        Get
            Return ResourceManager.GetString("Generates employee wise summarize report for Expense Attachment.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Generates_employee_wise_summarize_report_for_time_entries_with_missing_entries_() As String
        Get
            Return ResourceManager.GetString("Generates employee wise summarize report for time entries with missing entries.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Get_text() As String
        Get
            Return ResourceManager.GetString("Get_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Goto_Login_page() As String
        Get
            Return ResourceManager.GetString("Goto Login page", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Grand_Total() As String
        Get
            Return ResourceManager.GetString("Grand Total", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Grand_Total_() As String
        Get
            Return ResourceManager.GetString("Grand Total:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Group() As String
        Get
            Return ResourceManager.GetString("Group", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Group_Order() As String
        Get
            Return ResourceManager.GetString("Group Order", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GST() As String
        Get
            Return ResourceManager.GetString("GST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Help() As String
        Get
            Return ResourceManager.GetString("Help", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property High() As String
        Get
            Return ResourceManager.GetString("High", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Hired_Date_() As String
        Get
            Return ResourceManager.GetString("Hired Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property History() As String
        Get
            Return ResourceManager.GetString("History", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property History_() As String
        Get
            Return ResourceManager.GetString("History:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday() As String
        Get
            Return ResourceManager.GetString("Holiday", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Date() As String
        Get
            Return ResourceManager.GetString("Holiday Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Date_() As String
        Get
            Return ResourceManager.GetString("Holiday Date:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Information() As String
        Get
            Return ResourceManager.GetString("Holiday Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_List() As String
        Get
            Return ResourceManager.GetString("Holiday List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Name() As String
        Get
            Return ResourceManager.GetString("Holiday Name", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Name_() As String
        Get
            Return ResourceManager.GetString("Holiday Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Select() As String
        Get
            Return ResourceManager.GetString("Holiday Select", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Type() As String
        Get
            Return ResourceManager.GetString("Holiday Type", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Type_() As String
        Get
            Return ResourceManager.GetString("Holiday Type:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Type_Detail() As String
        Get
            Return ResourceManager.GetString("Holiday Type Detail", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Type_Information() As String
        Get
            Return ResourceManager.GetString("Holiday Type Information", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Type_List() As String
        Get
            Return ResourceManager.GetString("Holiday Type List", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Type_Name_() As String
        Get
            Return ResourceManager.GetString("Holiday Type Name:", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Types() As String
        Get
            Return ResourceManager.GetString("Holiday Types", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Holiday_Year() As String
        Get
            Return ResourceManager.GetString("Holiday Year", resourceCulture)
        End Get
    End Property

End Class
End Namespace
