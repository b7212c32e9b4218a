Namespace Resources.TimeLive

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Class Resource

        Public Shared ReadOnly Property Selection() As String
            Get
                Return ResourceManager.GetString("Selection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Session_Time_Out() As String
            Get
                Return ResourceManager.GetString("Session Time Out", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_Approved() As String
            Get
                Return ResourceManager.GetString("Sheet Approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_Date() As String
            Get
                Return ResourceManager.GetString("Sheet Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_Description() As String
            Get
                Return ResourceManager.GetString("Sheet Description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_InApproval() As String
            Get
                Return ResourceManager.GetString("Sheet InApproval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_Rejected() As String
            Get
                Return ResourceManager.GetString("Sheet Rejected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_Submitted() As String
            Get
                Return ResourceManager.GetString("Sheet Submitted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sheet_Submitted_Date() As String
            Get
                Return ResourceManager.GetString("Sheet Submitted Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show() As String
            Get
                Return ResourceManager.GetString("Show", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Additional_Department_Information_In_Employee() As String
            Get
                Return ResourceManager.GetString("Show Additional Department Information In Employee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Additional_Project_Information_Type_in_Timesheet_() As String
            Get
                Return ResourceManager.GetString("Show Additional Project Information Type in Timesheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Additional_Task_Information_Type_() As String
            Get
                Return ResourceManager.GetString("Show Additional Task Information Type:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_All() As String
            Get
                Return ResourceManager.GetString("Show All", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Client_Department_In_Project_() As String
            Get
                Return ResourceManager.GetString("Show Client Department In Project:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Client_In_Timesheet_() As String
            Get
                Return ResourceManager.GetString("Show Client In Timesheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Client_Name_In_Task_() As String
            Get
                Return ResourceManager.GetString("Show Client Name In Task:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Clock_Start_End() As String
            Get
                Return ResourceManager.GetString("Show Clock Start/End", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Company_Logo_() As String
            Get
                Return ResourceManager.GetString("Show Company Logo:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Company_Own_Logo() As String
            Get
                Return ResourceManager.GetString("Show Company Own Logo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Completed_Project_In_Project_List_() As String
            Get
                Return ResourceManager.GetString("Show Completed Project In Project List:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Completed_Project_In_Timesheet_() As String
            Get
                Return ResourceManager.GetString("Show Completed Project In Timesheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Completed_Task_in_TimeSheet_() As String
            Get
                Return ResourceManager.GetString("Show Completed Task in TimeSheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Copy_Activities_Button_In_Timesheet_() As String
            Get
                Return ResourceManager.GetString("Show Copy Activities Button In Timesheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Copy_Timesheet_Button_() As String
            Get
                Return ResourceManager.GetString("Show Copy Timesheet Button:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Cost_Center_In_TimeSheet() As String
            Get
                Return ResourceManager.GetString("Show Cost Center In TimeSheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Cost_Center_In_Timesheet_By_() As String
            Get
                Return ResourceManager.GetString("Show Cost Center In Timesheet By:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Data() As String
            Get
                Return ResourceManager.GetString("Show Data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Description_In_Period_View() As String
            Get
                Return ResourceManager.GetString("Show Description In Period View", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Description_In_Period_View_() As String
            Get
                Return ResourceManager.GetString("Show Description In Period View:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Description_In_Week_View_() As String
            Get
                Return ResourceManager.GetString("Show Description In Week View:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Employee_Name_In_Invoice_Report_() As String
            Get
                Return ResourceManager.GetString("Show Employee Name In Invoice Report:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Employee_Name_With_Code() As String
            Get
                Return ResourceManager.GetString("Show Employee Name With Code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Employee_Name_With_Code_() As String
            Get
                Return ResourceManager.GetString("Show Employee Name With Code:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Employee_Profile_Picture_() As String
            Get
                Return ResourceManager.GetString("Show Employee Profile Picture:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Entry_Date_In_Invoice_Report_() As String
            Get
                Return ResourceManager.GetString("Show Entry Date In Invoice Report:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Hide_Column() As String
            Get
                Return ResourceManager.GetString("Show/Hide Column", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Hide_Columns() As String
            Get
                Return ResourceManager.GetString("Show/Hide Columns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Project_For_Time_Off() As String
            Get
                Return ResourceManager.GetString("Show Project For Time Off", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Project_For_TimeOff_() As String
            Get
                Return ResourceManager.GetString("Show Project For TimeOff:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Project_Name_In_Task_() As String
            Get
                Return ResourceManager.GetString("Show Project Name In Task:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Quantity() As String
            Get
                Return ResourceManager.GetString("Show Quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Quantity_() As String
            Get
                Return ResourceManager.GetString("Show Quantity:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Report() As String
            Get
                Return ResourceManager.GetString("Show Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_ShowAll_in_Approval_Popup_() As String
            Get
                Return ResourceManager.GetString("Show ShowAll in Approval Popup:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Summary() As String
            Get
                Return ResourceManager.GetString("Show Summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Task_In_Expense_Sheet_() As String
            Get
                Return ResourceManager.GetString("Show Task In Expense Sheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Task_Percentage_In_Timesheet_() As String
            Get
                Return ResourceManager.GetString("Show Task Percentage In Timesheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_text() As String
            Get
                Return ResourceManager.GetString("Show_text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Time_Off_In_Days() As String
            Get
                Return ResourceManager.GetString("Show Time Off In Days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Time_Off_In_Days_() As String
            Get
                Return ResourceManager.GetString("Show Time Off In Days:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Time_Off_In_Timesheet() As String
            Get
                Return ResourceManager.GetString("Show Time Off In Timesheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_TimeIn_Out() As String
            Get
                Return ResourceManager.GetString("Show TimeIn/Out", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_TimeOff_In_Timesheet_() As String
            Get
                Return ResourceManager.GetString("Show TimeOff In Timesheet:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show_Work_Type_In_TimeSheet() As String
            Get
                Return ResourceManager.GetString("Show Work Type In TimeSheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ShowData() As String
            Get
                Return ResourceManager.GetString("ShowData", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sick_Leave() As String
            Get
                Return ResourceManager.GetString("Sick Leave", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sign_Up() As String
            Get
                Return ResourceManager.GetString("Sign Up", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Single_tool_to_monitor_employee_attendance_offdays_vacation_leave() As String
            Get
                Return ResourceManager.GetString("Single tool to monitor employee attendance offdays vacation leave", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sort_Order() As String
            Get
                Return ResourceManager.GetString("Sort Order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sort_Order_() As String
            Get
                Return ResourceManager.GetString("Sort Order:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sort_Timesheet_By_() As String
            Get
                Return ResourceManager.GetString("Sort Timesheet By:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_Employee() As String
            Get
                Return ResourceManager.GetString("Specific Employee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_Employee_Expense_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Specific Employee Expense Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_Employee_Time_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Specific Employee Time Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_Employee_Time_Off_Approvals() As String
            Get
                Return ResourceManager.GetString("Specific Employee Time Off Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_External_Expense_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Specific External Expense Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_External_User() As String
            Get
                Return ResourceManager.GetString("Specific External User", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Specific_External_User_Time_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Specific External User Time Entry Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ST() As String
            Get
                Return ResourceManager.GetString("ST", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Standard() As String
            Get
                Return ResourceManager.GetString("Standard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Standard_and_Formats() As String
            Get
                Return ResourceManager.GetString("Standard and Formats", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Standards_and_Formats() As String
            Get
                Return ResourceManager.GetString("Standards and Formats", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Date() As String
            Get
                Return ResourceManager.GetString("Start Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Date_() As String
            Get
                Return ResourceManager.GetString("Start Date:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Date_From() As String
            Get
                Return ResourceManager.GetString("Start Date From", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Date_From_() As String
            Get
                Return ResourceManager.GetString("Start Date From:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Date_Upto() As String
            Get
                Return ResourceManager.GetString("Start Date Upto", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Date_Upto_() As String
            Get
                Return ResourceManager.GetString("Start Date Upto:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_End_Time_Format_() As String
            Get
                Return ResourceManager.GetString("Start/End Time Format:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Time() As String
            Get
                Return ResourceManager.GetString("Start Time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start_Timer() As String
            Get
                Return ResourceManager.GetString("Start Timer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property StartDate() As String
            Get
                Return ResourceManager.GetString("StartDate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Started() As String
            Get
                Return ResourceManager.GetString("Started", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property StartTime() As String
            Get
                Return ResourceManager.GetString("StartTime", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State() As String
            Get
                Return ResourceManager.GetString("State", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State_() As String
            Get
                Return ResourceManager.GetString("State:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State___Province() As String
            Get
                Return ResourceManager.GetString("State / Province", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State___Province_() As String
            Get
                Return ResourceManager.GetString("State / Province:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State_Sales_Tax() As String
            Get
                Return ResourceManager.GetString("State Sales Tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State_Sales_Tax_() As String
            Get
                Return ResourceManager.GetString("State Sales Tax:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status() As String
            Get
                Return ResourceManager.GetString("Status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_() As String
            Get
                Return ResourceManager.GetString("Status:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status__() As String
            Get
                Return ResourceManager.GetString("Status :", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status___Approved() As String
            Get
                Return ResourceManager.GetString("Status : Approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status___Rejected() As String
            Get
                Return ResourceManager.GetString("Status : Rejected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status___Submitted() As String
            Get
                Return ResourceManager.GetString("Status : Submitted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_Information() As String
            Get
                Return ResourceManager.GetString("Status Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_Legend() As String
            Get
                Return ResourceManager.GetString("Status Legend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_List() As String
            Get
                Return ResourceManager.GetString("Status List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_Type() As String
            Get
                Return ResourceManager.GetString("Status Type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_Type_() As String
            Get
                Return ResourceManager.GetString("Status Type:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Status_Types() As String
            Get
                Return ResourceManager.GetString("Status Types", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property strmsg() As String
            Get
                Return ResourceManager.GetString("strmsg", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sub_Total() As String
            Get
                Return ResourceManager.GetString("Sub Total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sub_Total_() As String
            Get
                Return ResourceManager.GetString("Sub Total:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submission_Status_() As String
            Get
                Return ResourceManager.GetString("Submission Status:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submit_for_Approval() As String
            Get
                Return ResourceManager.GetString("Submit for Approval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submit_text() As String
            Get
                Return ResourceManager.GetString("Submit_text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted() As String
            Get
                Return ResourceManager.GetString("Submitted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_() As String
            Get
                Return ResourceManager.GetString("Submitted:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_By_() As String
            Get
                Return ResourceManager.GetString("Submitted By:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_By__() As String
            Get
                Return ResourceManager.GetString("Submitted By :", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_Date() As String
            Get
                Return ResourceManager.GetString("Submitted Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_Hours() As String
            Get
                Return ResourceManager.GetString("Submitted Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_On() As String
            Get
                Return ResourceManager.GetString("Submitted On", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_On_() As String
            Get
                Return ResourceManager.GetString("Submitted On:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Submitted_On__() As String
            Get
                Return ResourceManager.GetString("Submitted On :", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Successfully_Updated() As String
            Get
                Return ResourceManager.GetString("Successfully Updated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sum() As String
            Get
                Return ResourceManager.GetString("Sum", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Summarized_() As String
            Get
                Return ResourceManager.GetString("Summarized:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Summary_of_all_project_tasks_status__Usefull_for_project_manager_to_get_a_high_level_view_of_whole_project_status_() As String
            Get
                Return ResourceManager.GetString("Summary of all project tasks status. Usefull for project manager to get a high level " & _
                        "view of whole project status.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Summary_of_employee_attendance_helpful_for_user_and_administrator_to_generate_summary_of_employee_attendance_for_payroll_purpose_() As String
            Get
                Return ResourceManager.GetString("Summary of employee attendance helpful for user and administrator to generate summary of " & _
                        "employee attendance for payroll purpose.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Summary_of_Expenses_occurred_on_project__Can_be_generated_based_on_project__client__employee_and_data_range_() As String
            Get
                Return ResourceManager.GetString("Summary of Expenses occurred on project. Can be generated based on project, client, emplo" & _
                        "yee and data range.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Summary_of_Expenses_occurred_on_project__Can_be_generated_based_on_project_client_employee_and_data_range_() As String
            Get
                Return ResourceManager.GetString("Summary of Expenses occurred on project. Can be generated based on project client employee" & _
                        " and data range.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Summary_of_Invoice_Report_() As String
            Get
                Return ResourceManager.GetString("Summary of Invoice Report.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sun() As String
            Get
                Return ResourceManager.GetString("Sun", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sunday() As String
            Get
                Return ResourceManager.GetString("Sunday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Supplies() As String
            Get
                Return ResourceManager.GetString("Supplies", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Switzerland__Franc() As String
            Get
                Return ResourceManager.GetString("Switzerland, Franc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Symbol() As String
            Get
                Return ResourceManager.GetString("Symbol", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SystemEMailNotification() As String
            Get
                Return ResourceManager.GetString("SystemEMailNotification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SystemSecurityCategory() As String
            Get
                Return ResourceManager.GetString("SystemSecurityCategory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task() As String
            Get
                Return ResourceManager.GetString("Task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task___Project() As String
            Get
                Return ResourceManager.GetString("Task / Project", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Add_Notification() As String
            Get
                Return ResourceManager.GetString("Task Add Notification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Attachment() As String
            Get
                Return ResourceManager.GetString("Task Attachment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Billing_By_Project_Clients_Report() As String
            Get
                Return ResourceManager.GetString("Task Billing By Project/Clients Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Billing_By_Projects_Clients() As String
            Get
                Return ResourceManager.GetString("Task Billing By Projects/Clients", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Billing_By_Projects_Clients_Report() As String
            Get
                Return ResourceManager.GetString("Task Billing By Projects/Clients Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Task Billing Rate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Code() As String
            Get
                Return ResourceManager.GetString("Task Code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Code_() As String
            Get
                Return ResourceManager.GetString("Task Code:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Description() As String
            Get
                Return ResourceManager.GetString("Task Description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Description_() As String
            Get
                Return ResourceManager.GetString("Task Description:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Employee_List() As String
            Get
                Return ResourceManager.GetString("Task Employee List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Employees() As String
            Get
                Return ResourceManager.GetString("Task Employees", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Estimated_Cost() As String
            Get
                Return ResourceManager.GetString("Task Estimated Cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Estimated_Cost__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Task Estimated Cost (BaseCurrency)", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Estimated_Hours() As String
            Get
                Return ResourceManager.GetString("Task Estimated Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Estimates() As String
            Get
                Return ResourceManager.GetString("Task Estimates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Id_() As String
            Get
                Return ResourceManager.GetString("Task Id:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Information() As String
            Get
                Return ResourceManager.GetString("Task Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Name() As String
            Get
                Return ResourceManager.GetString("Task Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Name_() As String
            Get
                Return ResourceManager.GetString("Task Name:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Open() As String
            Get
                Return ResourceManager.GetString("Task Open", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Parameters() As String
            Get
                Return ResourceManager.GetString("Task Parameters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Setup() As String
            Get
                Return ResourceManager.GetString("Task Setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Status() As String
            Get
                Return ResourceManager.GetString("Task Status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Status_() As String
            Get
                Return ResourceManager.GetString("Task Status:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Status_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Task Status Summary Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Task Summary Report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Type() As String
            Get
                Return ResourceManager.GetString("Task Type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Type_() As String
            Get
                Return ResourceManager.GetString("Task Type:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Type_Information() As String
            Get
                Return ResourceManager.GetString("Task Type Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Type_List() As String
            Get
                Return ResourceManager.GetString("Task Type List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Types() As String
            Get
                Return ResourceManager.GetString("Task Types", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Task_Update_Notification() As String
            Get
                Return ResourceManager.GetString("Task Update Notification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaskBillingByProjectsClientsReport() As String
            Get
                Return ResourceManager.GetString("TaskBillingByProjectsClientsReport", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaskName() As String
            Get
                Return ResourceManager.GetString("TaskName", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaskName_() As String
            Get
                Return ResourceManager.GetString("TaskName:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tasks() As String
            Get
                Return ResourceManager.GetString("Tasks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TASKS1() As String
            Get
                Return ResourceManager.GetString("TASKS1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax() As String
            Get
                Return ResourceManager.GetString("Tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_() As String
            Get
                Return ResourceManager.GetString("Tax:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Tax (BaseCurrency)", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_1() As String
            Get
                Return ResourceManager.GetString("Tax 1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_1_() As String
            Get
                Return ResourceManager.GetString("Tax 1:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_2() As String
            Get
                Return ResourceManager.GetString("Tax 2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_2_() As String
            Get
                Return ResourceManager.GetString("Tax 2:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Amount() As String
            Get
                Return ResourceManager.GetString("Tax Amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Code() As String
            Get
                Return ResourceManager.GetString("Tax Code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Code_() As String
            Get
                Return ResourceManager.GetString("Tax Code:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Code_Information() As String
            Get
                Return ResourceManager.GetString("Tax Code Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Zone() As String
            Get
                Return ResourceManager.GetString("Tax Zone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Zone_() As String
            Get
                Return ResourceManager.GetString("Tax Zone:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Zone_Information() As String
            Get
                Return ResourceManager.GetString("Tax Zone Information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tax_Zone_List() As String
            Get
                Return ResourceManager.GetString("Tax Zone List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaxAmount() As String
            Get
                Return ResourceManager.GetString("TaxAmount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaxCode_1() As String
            Get
                Return ResourceManager.GetString("TaxCode 1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaxCode_2() As String
            Get
                Return ResourceManager.GetString("TaxCode 2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Taxi() As String
            Get
                Return ResourceManager.GetString("Taxi", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team() As String
            Get
                Return ResourceManager.GetString("Team", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Based_Collaboration() As String
            Get
                Return ResourceManager.GetString("Team Based Collaboration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Lead_() As String
            Get
                Return ResourceManager.GetString("Team Lead:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Lead_____Client() As String
            Get
                Return ResourceManager.GetString("Team Lead --> Client", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Lead_____Project_Manager() As String
            Get
                Return ResourceManager.GetString("Team Lead --> Project Manager", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Lead___gt__Project_Manager() As String
            Get
                Return ResourceManager.GetString("Team Lead -&gt; Project Manager", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Lead_Time_Off_Approvals() As String
            Get
                Return ResourceManager.GetString("Team Lead Time Off Approvals", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Team_Leader() As String
            Get
                Return ResourceManager.GetString("Team Leader", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TeamLead() As String
            Get
                Return ResourceManager.GetString("TeamLead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Technology() As String
            Get
                Return ResourceManager.GetString("Technology", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Telephone() As String
            Get
                Return ResourceManager.GetString("Telephone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Telephone_() As String
            Get
                Return ResourceManager.GetString("Telephone:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Telephone1() As String
            Get
                Return ResourceManager.GetString("Telephone1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Telephone1_() As String
            Get
                Return ResourceManager.GetString("Telephone1:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Telephone2() As String
            Get
                Return ResourceManager.GetString("Telephone2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Telephone2_() As String
            Get
                Return ResourceManager.GetString("Telephone2:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Terminated() As String
            Get
                Return ResourceManager.GetString("Terminated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Termination_Date_() As String
            Get
                Return ResourceManager.GetString("Termination Date:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Terminology_Name() As String
            Get
                Return ResourceManager.GetString("Terminology Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Test_() As String
            Get
                Return ResourceManager.GetString("Test:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Thank_you_for_your_interest_your_TimeLive_account_has_been_activated_() As String
            Get
                Return ResourceManager.GetString("Thank you for your interest your TimeLive account has been activated.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property This_Email_Address_will_be__Administrator__login_name_() As String
            Get
                Return ResourceManager.GetString("This Email Address will be [Administrator] login name.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property This_is_not_a_valid_email_address__If_you_would_like_to_register__please_login_into_www_dratera_com__Thank_you_() As String
            Get
                Return ResourceManager.GetString("This is not a valid email address. If you would like to register, please login into www.liv" & _
                        "etecs.com. Thank you.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property This_is_not_a_valid_email_address__If_you_would_like_to_register_please_login_into_Thank_you_() As String
            Get
                Return ResourceManager.GetString("This is not a valid email address. If you would like to register please login into Thank yo" & _
                        "u.", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Thu() As String
            Get
                Return ResourceManager.GetString("Thu", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Thursday() As String
            Get
                Return ResourceManager.GetString("Thursday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time() As String
            Get
                Return ResourceManager.GetString("Time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_() As String
            Get
                Return ResourceManager.GetString("Time:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Billing_List() As String
            Get
                Return ResourceManager.GetString("Time Billing List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Billing_Worksheet() As String
            Get
                Return ResourceManager.GetString("Time Billing Worksheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry() As String
            Get
                Return ResourceManager.GetString("Time Entry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Approval_Activity() As String
            Get
                Return ResourceManager.GetString("Time Entry Approval Activity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Approver() As String
            Get
                Return ResourceManager.GetString("Time Entry Approver", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Archive() As String
            Get
                Return ResourceManager.GetString("Time Entry Archive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Date() As String
            Get
                Return ResourceManager.GetString("Time Entry Date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Date_() As String
            Get
                Return ResourceManager.GetString("Time Entry Date:", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Date__() As String
            Get
                Return ResourceManager.GetString("Time Entry Date :", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Day_View() As String
            Get
                Return ResourceManager.GetString("Time Entry Day View", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_DayView() As String
            Get
                Return ResourceManager.GetString("Time Entry DayView", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Format() As String
            Get
                Return ResourceManager.GetString("Time Entry Format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Time_Entry_Period() As String
            Get
                Return ResourceManager.GetString("Time Entry Period", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
