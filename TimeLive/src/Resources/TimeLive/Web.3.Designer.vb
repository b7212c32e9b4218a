Namespace Resources.TimeLive

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Class Web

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

        Public Shared ReadOnly Property Food() As String
            Get
                Return ResourceManager.GetString("Food", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Forgot_Your_Password__Click_Here() As String
            Get
                Return ResourceManager.GetString("Forgot Your Password? Click Here", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Forgot_your_password__Enter_your_login_email_below__We_will_send_you_an_email_with_a_new_password_() As String
            Get
                Return ResourceManager.GetString("Forgot your password? Enter your login email below. We will send you an email with a n" & _
                        "ew password.", resourceCulture)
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

        Public Shared ReadOnly Property From_Email_Address_() As String
            Get
                Return ResourceManager.GetString("From Email Address:", resourceCulture)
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

        Public Shared ReadOnly Property Gas() As String
            Get
                Return ResourceManager.GetString("Gas", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Generate_Attendance_detail_report_for_a_given_user_for_a_given_period__User_can_select_different_parameters_like_employee__startdate__enddate_() As String
            Get
                Return ResourceManager.GetString("Generate Attendance detail report for a given user for a given period. User can select" & _
                        " different parameters like employee, startdate, enddate.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Generate_Attendance_detail_report_for_a_given_user_for_a_given_period__User_can_select_different_parameters_like_employee_startdate_enddate_() As String
            Get
                Return ResourceManager.GetString("Generate Attendance detail report for a given user for a given period. User can select" & _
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
                Return ResourceManager.GetString("Generates a department wise timesheet report for a given user for a given time period. " & _
                        "The user can select the details to be included in the report.", resourceCulture)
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
                Return ResourceManager.GetString("Generates a expense report for a given user for a given time period. The user can selec" & _
                        "t the details to be included in the report.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Generates_a_project_expense_detail_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
            Get
                Return ResourceManager.GetString("Generates a project expense detail report for a given user for a given time period. The " & _
                        "user can select the details to be included in the report.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Generates_a_project_wise_billing_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
            Get
                Return ResourceManager.GetString("Generates a project wise billing report for a given user for a given time period. The u" & _
                        "ser can select the details to be included in the report.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Generates_a_task_summary_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
            Get
                Return ResourceManager.GetString("Generates a task summary report for a given user for a given time period. The user can s" & _
                        "elect the details to be included in the report.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Generates_a_timesheet_report_for_a_given_user_for_a_given_time_period__The_user_can_select_the_details_to_be_included_in_the_report_() As String
            Get
                Return ResourceManager.GetString("Generates a timesheet report for a given user for a given time period. The user can sele" & _
                        "ct the details to be included in the report.", resourceCulture)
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

        Public Shared ReadOnly Property Holiday_Year_() As String
            Get
                Return ResourceManager.GetString("Holiday Year:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Holidays() As String
            Get
                Return ResourceManager.GetString("Holidays", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Holidays_Select() As String
            Get
                Return ResourceManager.GetString("Holidays Select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Home() As String
            Get
                Return ResourceManager.GetString("Home", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property HomePhoneNo() As String
            Get
                Return ResourceManager.GetString("HomePhoneNo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hosted_Solution__ASP_() As String
            Get
                Return ResourceManager.GetString("Hosted Solution (ASP)", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hotel() As String
            Get
                Return ResourceManager.GetString("Hotel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hotel_Tax() As String
            Get
                Return ResourceManager.GetString("Hotel Tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hotel_Tax_() As String
            Get
                Return ResourceManager.GetString("Hotel Tax:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hourly() As String
            Get
                Return ResourceManager.GetString("Hourly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours() As String
            Get
                Return ResourceManager.GetString("Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours_Off() As String
            Get
                Return ResourceManager.GetString("Hours Off", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours_Off_() As String
            Get
                Return ResourceManager.GetString("Hours Off:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours_Per_Day() As String
            Get
                Return ResourceManager.GetString("Hours Per Day", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours_Per_Day_() As String
            Get
                Return ResourceManager.GetString("Hours Per Day:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours_Per_Week() As String
            Get
                Return ResourceManager.GetString("Hours Per Week", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours_Per_Week_() As String
            Get
                Return ResourceManager.GetString("Hours Per Week:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Id() As String
            Get
                Return ResourceManager.GetString("Id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ID1() As String
            Get
                Return ResourceManager.GetString("ID1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Ignore() As String
            Get
                Return ResourceManager.GetString("Ignore", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Import() As String
            Get
                Return ResourceManager.GetString("Import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Import___Export() As String
            Get
                Return ResourceManager.GetString("Import / Export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Import___Export_CSV() As String
            Get
                Return ResourceManager.GetString("Import / Export CSV", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Import_Export() As String
            Get
                Return ResourceManager.GetString("Import Export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property In_Approval() As String
            Get
                Return ResourceManager.GetString("In Approval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property In_Out() As String
            Get
                Return ResourceManager.GetString("In/Out", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property In_Out_() As String
            Get
                Return ResourceManager.GetString("In/Out:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property In_Progress() As String
            Get
                Return ResourceManager.GetString("In Progress", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property InActive() As String
            Get
                Return ResourceManager.GetString("InActive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Include_Date_Range() As String
            Get
                Return ResourceManager.GetString("Include Date Range", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Include_Date_Range_() As String
            Get
                Return ResourceManager.GetString("Include Date Range:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Initial_Days_Of_The_Month() As String
            Get
                Return ResourceManager.GetString("Initial Days Of The Month", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Initial_Days_Of_The_Period() As String
            Get
                Return ResourceManager.GetString("Initial Days Of The Period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Initial_Set_To_Hours() As String
            Get
                Return ResourceManager.GetString("Initial Set To Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Instant_Expense_Approval_Pending_Notification() As String
            Get
                Return ResourceManager.GetString("Instant Expense Approval Pending Notification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Instant_Setup() As String
            Get
                Return ResourceManager.GetString("Instant Setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Instant_Timesheet_Approval_Pending_Notification() As String
            Get
                Return ResourceManager.GetString("Instant Timesheet Approval Pending Notification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Integrated_module_to_manage_your_projects_tasks_within_same_integrated_tool_() As String
            Get
                Return ResourceManager.GetString("Integrated module to manage your projects tasks within same integrated tool.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Integrated_module_to_record_track_and_monitor_project_expenses() As String
            Get
                Return ResourceManager.GetString("Integrated module to record track and monitor project expenses", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Integrated_timesheet_in_both_hosted_and_downloadable_version() As String
            Get
                Return ResourceManager.GetString("Integrated timesheet in both hosted and downloadable version", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invalid_username_or_password() As String
            Get
                Return ResourceManager.GetString("Invalid username or password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice() As String
            Get
                Return ResourceManager.GetString("Invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice___() As String
            Get
                Return ResourceManager.GetString("Invoice #:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Date() As String
            Get
                Return ResourceManager.GetString("Invoice Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Date_() As String
            Get
                Return ResourceManager.GetString("Invoice Date:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Date__() As String
            Get
                Return ResourceManager.GetString("Invoice Date :", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Details() As String
            Get
                Return ResourceManager.GetString("Invoice Details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Information() As String
            Get
                Return ResourceManager.GetString("Invoice Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Management() As String
            Get
                Return ResourceManager.GetString("Invoice Management", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_No() As String
            Get
                Return ResourceManager.GetString("Invoice No", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_No_Prefix_() As String
            Get
                Return ResourceManager.GetString("Invoice No Prefix:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Report() As String
            Get
                Return ResourceManager.GetString("Invoice Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Invoice_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Invoice Summary Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_Active() As String
            Get
                Return ResourceManager.GetString("Is Active", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_Billable() As String
            Get
                Return ResourceManager.GetString("Is Billable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_Completed() As String
            Get
                Return ResourceManager.GetString("Is Completed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_For_All_Employees() As String
            Get
                Return ResourceManager.GetString("Is For All Employees", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_For_All_Project_Task() As String
            Get
                Return ResourceManager.GetString("Is For All Project Task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_Parent_Task() As String
            Get
                Return ResourceManager.GetString("Is Parent Task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Is_ReOpen() As String
            Get
                Return ResourceManager.GetString("Is ReOpen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsActive() As String
            Get
                Return ResourceManager.GetString("IsActive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsBillable() As String
            Get
                Return ResourceManager.GetString("IsBillable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsDisable_() As String
            Get
                Return ResourceManager.GetString("IsDisable:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsForAllEmployees() As String
            Get
                Return ResourceManager.GetString("IsForAllEmployees", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsForAllProjectTask() As String
            Get
                Return ResourceManager.GetString("IsForAllProjectTask", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsParentTask() As String
            Get
                Return ResourceManager.GetString("IsParentTask", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsReOpen() As String
            Get
                Return ResourceManager.GetString("IsReOpen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsReOpen_() As String
            Get
                Return ResourceManager.GetString("IsReOpen:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsRequired() As String
            Get
                Return ResourceManager.GetString("IsRequired", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsRequired_() As String
            Get
                Return ResourceManager.GetString("IsRequired:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Issue() As String
            Get
                Return ResourceManager.GetString("Issue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Japan__Yen() As String
            Get
                Return ResourceManager.GetString("Japan, Yen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Job_Title_() As String
            Get
                Return ResourceManager.GetString("Job Title:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Just_click_on__Go_to_login_page__below_to_navigate_to_login_page_() As String
            Get
                Return ResourceManager.GetString("Just click on [Go to login page] below to navigate to login page.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Last_Earned_Date() As String
            Get
                Return ResourceManager.GetString("Last Earned Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Last_Name() As String
            Get
                Return ResourceManager.GetString("Last Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Last_Name_() As String
            Get
                Return ResourceManager.GetString("Last Name:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Last_Reset_Date() As String
            Get
                Return ResourceManager.GetString("Last Reset Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LDAP_Role_() As String
            Get
                Return ResourceManager.GetString("LDAP Role:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Leave_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Leave Summary Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Leave_Type() As String
            Get
                Return ResourceManager.GetString("Leave Type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property License_Activated_Successfully_() As String
            Get
                Return ResourceManager.GetString("License Activated Successfully.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property License_Activation() As String
            Get
                Return ResourceManager.GetString("License Activation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property License_Key() As String
            Get
                Return ResourceManager.GetString("License Key", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property License_Keys() As String
            Get
                Return ResourceManager.GetString("License Keys", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property License_Users_Usage_() As String
            Get
                Return ResourceManager.GetString("License Users Usage:", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
