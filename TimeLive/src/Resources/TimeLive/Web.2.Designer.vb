Namespace Resources.TimeLive

    Partial Public Class Web

        '''<summary>
        '''  Looks up a localized string similar to Client Id.
        '''</summary>
        Public Shared ReadOnly Property Client_Id() As String
            Get
                Return ResourceManager.GetString("Client Id", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Client List.
        '''</summary>
        Public Shared ReadOnly Property Client_List() As String
            Get
                Return ResourceManager.GetString("Client List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Client Name.
        '''</summary>
        Public Shared ReadOnly Property Client_Name() As String
            Get
                Return ResourceManager.GetString("Client Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Client Name:.
        '''</summary>
        Public Shared ReadOnly Property Client_Name_() As String
            Get
                Return ResourceManager.GetString("Client Name:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Client Nick.
        '''</summary>
        Public Shared ReadOnly Property Client_Nick() As String
            Get
                Return ResourceManager.GetString("Client Nick", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Client Nick:.
        '''</summary>
        Public Shared ReadOnly Property Client_Nick_() As String
            Get
                Return ResourceManager.GetString("Client Nick:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ClientList-ListOfAllClientsDefinedByAccount.
        '''</summary>
        Public Shared ReadOnly Property ClientList_ListOfAllClientsDefinedByAccount() As String
            Get
                Return ResourceManager.GetString("ClientList-ListOfAllClientsDefinedByAccount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Clients.
        '''</summary>
        Public Shared ReadOnly Property Clients() As String
            Get
                Return ResourceManager.GetString("Clients", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Clients:.
        '''</summary>
        Public Shared ReadOnly Property Clients_() As String
            Get
                Return ResourceManager.GetString("Clients:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Clients Information.
        '''</summary>
        Public Shared ReadOnly Property Clients_Information() As String
            Get
                Return ResourceManager.GetString("Clients Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Code.
        '''</summary>
        Public Shared ReadOnly Property Code() As String
            Get
                Return ResourceManager.GetString("Code", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Column Order.
        '''</summary>
        Public Shared ReadOnly Property Column_Order() As String
            Get
                Return ResourceManager.GetString("Column Order", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Comments.
        '''</summary>
        Public Shared ReadOnly Property Comments() As String
            Get
                Return ResourceManager.GetString("Comments", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Comments:.
        '''</summary>
        Public Shared ReadOnly Property Comments_() As String
            Get
                Return ResourceManager.GetString("Comments:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Comments By:.
        '''</summary>
        Public Shared ReadOnly Property Comments_By_() As String
            Get
                Return ResourceManager.GetString("Comments By:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Comments Information.
        '''</summary>
        Public Shared ReadOnly Property Comments_Information() As String
            Get
                Return ResourceManager.GetString("Comments Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Comments List.
        '''</summary>
        Public Shared ReadOnly Property Comments_List() As String
            Get
                Return ResourceManager.GetString("Comments List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Company Own Logo.
        '''</summary>
        Public Shared ReadOnly Property Company_Own_Logo() As String
            Get
                Return ResourceManager.GetString("Company Own Logo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Completed.
        '''</summary>
        Public Shared ReadOnly Property Completed() As String
            Get
                Return ResourceManager.GetString("Completed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Completed:.
        '''</summary>
        Public Shared ReadOnly Property Completed_() As String
            Get
                Return ResourceManager.GetString("Completed:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Completed%:.
        '''</summary>
        Public Shared ReadOnly Property Completed__() As String
            Get
                Return ResourceManager.GetString("Completed%:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Completed (%).
        '''</summary>
        Public Shared ReadOnly Property Completed____() As String
            Get
                Return ResourceManager.GetString("Completed (%)", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Completed Status:.
        '''</summary>
        Public Shared ReadOnly Property Completed_Status_() As String
            Get
                Return ResourceManager.GetString("Completed Status:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to CompletedPercent.
        '''</summary>
        Public Shared ReadOnly Property CompletedPercent() As String
            Get
                Return ResourceManager.GetString("CompletedPercent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Computer Hardware.
        '''</summary>
        Public Shared ReadOnly Property Computer_Hardware() As String
            Get
                Return ResourceManager.GetString("Computer Hardware", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Consolidated.
        '''</summary>
        Public Shared ReadOnly Property Consolidated() As String
            Get
                Return ResourceManager.GetString("Consolidated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Construction.
        '''</summary>
        Public Shared ReadOnly Property Construction() As String
            Get
                Return ResourceManager.GetString("Construction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Consultant.
        '''</summary>
        Public Shared ReadOnly Property Consultant() As String
            Get
                Return ResourceManager.GetString("Consultant", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Consume Hours.
        '''</summary>
        Public Shared ReadOnly Property Consume_Hours() As String
            Get
                Return ResourceManager.GetString("Consume Hours", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Consumed.
        '''</summary>
        Public Shared ReadOnly Property Consumed() As String
            Get
                Return ResourceManager.GetString("Consumed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contacts.
        '''</summary>
        Public Shared ReadOnly Property Contacts() As String
            Get
                Return ResourceManager.GetString("Contacts", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contractor.
        '''</summary>
        Public Shared ReadOnly Property Contractor() As String
            Get
                Return ResourceManager.GetString("Contractor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy.
        '''</summary>
        Public Shared ReadOnly Property Copy() As String
            Get
                Return ResourceManager.GetString("Copy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy Activities.
        '''</summary>
        Public Shared ReadOnly Property Copy_Activities() As String
            Get
                Return ResourceManager.GetString("Copy Activities", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy_Conformation_Message_DayView.
        '''</summary>
        Public Shared ReadOnly Property Copy_Conformation_Message_DayView() As String
            Get
                Return ResourceManager.GetString("Copy_Conformation_Message_DayView", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy_Conformation_Message_DayView1.
        '''</summary>
        Public Shared ReadOnly Property Copy_Conformation_Message_DayView1() As String
            Get
                Return ResourceManager.GetString("Copy_Conformation_Message_DayView1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy_Conformation_Message_WeekView.
        '''</summary>
        Public Shared ReadOnly Property Copy_Conformation_Message_WeekView() As String
            Get
                Return ResourceManager.GetString("Copy_Conformation_Message_WeekView", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy From.
        '''</summary>
        Public Shared ReadOnly Property Copy_From() As String
            Get
                Return ResourceManager.GetString("Copy From", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy Timesheet.
        '''</summary>
        Public Shared ReadOnly Property Copy_Timesheet() As String
            Get
                Return ResourceManager.GetString("Copy Timesheet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Copyright_2007___2009_Dratera_LLC__All_rights_reserved_() As String
            Get
                Return ResourceManager.GetString("Copyright 2007 - 2009 Dratera LLC. All rights reserved.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center() As String
            Get
                Return ResourceManager.GetString("Cost Center", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center:.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_() As String
            Get
                Return ResourceManager.GetString("Cost Center:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center Code.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_Code() As String
            Get
                Return ResourceManager.GetString("Cost Center Code", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center Code:.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_Code_() As String
            Get
                Return ResourceManager.GetString("Cost Center Code:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center Employee.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_Employee() As String
            Get
                Return ResourceManager.GetString("Cost Center Employee", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center Employee Information.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_Employee_Information() As String
            Get
                Return ResourceManager.GetString("Cost Center Employee Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center Employee List.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_Employee_List() As String
            Get
                Return ResourceManager.GetString("Cost Center Employee List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center Information.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_Information() As String
            Get
                Return ResourceManager.GetString("Cost Center Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Center List.
        '''</summary>
        Public Shared ReadOnly Property Cost_Center_List() As String
            Get
                Return ResourceManager.GetString("Cost Center List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Costing.
        '''</summary>
        Public Shared ReadOnly Property Costing() As String
            Get
                Return ResourceManager.GetString("Costing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Count.
        '''</summary>
        Public Shared ReadOnly Property Count() As String
            Get
                Return ResourceManager.GetString("Count", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Country.
        '''</summary>
        Public Shared ReadOnly Property Country() As String
            Get
                Return ResourceManager.GetString("Country", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Country:.
        '''</summary>
        Public Shared ReadOnly Property Country_() As String
            Get
                Return ResourceManager.GetString("Country:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Created Date From:.
        '''</summary>
        Public Shared ReadOnly Property Created_Date_From_() As String
            Get
                Return ResourceManager.GetString("Created Date From:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Created Date Upto:.
        '''</summary>
        Public Shared ReadOnly Property Created_Date_Upto_() As String
            Get
                Return ResourceManager.GetString("Created Date Upto:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Creates a billing summary report per client, per project for each task within a selected date range..
        '''</summary>
        Public Shared ReadOnly Property Creates_a_billing_summary_report_per_client__per_project_for_each_task_within_a_selected_date_range_() As String
            Get
                Return ResourceManager.GetString("Creates a billing summary report per client, per project for each task within a selected date range.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to CSV.
        '''</summary>
        Public Shared ReadOnly Property CSV() As String
            Get
                Return ResourceManager.GetString("CSV", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to CSV Import Export.
        '''</summary>
        Public Shared ReadOnly Property CSV_Import_Export() As String
            Get
                Return ResourceManager.GetString("CSV Import Export", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currencies.
        '''</summary>
        Public Shared ReadOnly Property Currencies() As String
            Get
                Return ResourceManager.GetString("Currencies", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currencies Information.
        '''</summary>
        Public Shared ReadOnly Property Currencies_Information() As String
            Get
                Return ResourceManager.GetString("Currencies Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currencies List.
        '''</summary>
        Public Shared ReadOnly Property Currencies_List() As String
            Get
                Return ResourceManager.GetString("Currencies List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currency.
        '''</summary>
        Public Shared ReadOnly Property Currency() As String
            Get
                Return ResourceManager.GetString("Currency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currency:.
        '''</summary>
        Public Shared ReadOnly Property Currency_() As String
            Get
                Return ResourceManager.GetString("Currency:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currency Already Exist.
        '''</summary>
        Public Shared ReadOnly Property Currency_Already_Exist() As String
            Get
                Return ResourceManager.GetString("Currency Already Exist", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currency Code.
        '''</summary>
        Public Shared ReadOnly Property Currency_Code() As String
            Get
                Return ResourceManager.GetString("Currency Code", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currency Currency:.
        '''</summary>
        Public Shared ReadOnly Property Currency_Currency_() As String
            Get
                Return ResourceManager.GetString("Currency Currency:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Currency Symbol.
        '''</summary>
        Public Shared ReadOnly Property Currency_Symbol() As String
            Get
                Return ResourceManager.GetString("Currency Symbol", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to CurrencyAmount.
        '''</summary>
        Public Shared ReadOnly Property CurrencyAmount() As String
            Get
                Return ResourceManager.GetString("CurrencyAmount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Current Base Currency:.
        '''</summary>
        Public Shared ReadOnly Property Current_Base_Currency_() As String
            Get
                Return ResourceManager.GetString("Current Base Currency:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Current Date:.
        '''</summary>
        Public Shared ReadOnly Property Current_Date_() As String
            Get
                Return ResourceManager.GetString("Current Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Current Week:.
        '''</summary>
        Public Shared ReadOnly Property Current_Week_() As String
            Get
                Return ResourceManager.GetString("Current Week:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field() As String
            Get
                Return ResourceManager.GetString("Custom Field", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field Caption.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_Caption() As String
            Get
                Return ResourceManager.GetString("Custom Field Caption", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field Information.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_Information() As String
            Get
                Return ResourceManager.GetString("Custom Field Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field List.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_List() As String
            Get
                Return ResourceManager.GetString("Custom Field List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field Manage.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_Manage() As String
            Get
                Return ResourceManager.GetString("Custom Field Manage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field Manage List.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_Manage_List() As String
            Get
                Return ResourceManager.GetString("Custom Field Manage List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field Name.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_Name() As String
            Get
                Return ResourceManager.GetString("Custom Field Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Custom Field Name:.
        '''</summary>
        Public Shared ReadOnly Property Custom_Field_Name_() As String
            Get
                Return ResourceManager.GetString("Custom Field Name:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Customer can request their personalized customization..
        '''</summary>
        Public Shared ReadOnly Property Customer_can_request_their_personalized_customization_() As String
            Get
                Return ResourceManager.GetString("Customer can request their personalized customization.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Customer Information.
        '''</summary>
        Public Shared ReadOnly Property Customer_Information() As String
            Get
                Return ResourceManager.GetString("Customer Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Customizable.
        '''</summary>
        Public Shared ReadOnly Property Customizable() As String
            Get
                Return ResourceManager.GetString("Customizable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Customize.
        '''</summary>
        Public Shared ReadOnly Property Customize() As String
            Get
                Return ResourceManager.GetString("Customize", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Customized.
        '''</summary>
        Public Shared ReadOnly Property Customized() As String
            Get
                Return ResourceManager.GetString("Customized", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily Expense Approval Pending Notification.
        '''</summary>
        Public Shared ReadOnly Property Daily_Expense_Approval_Pending_Notification() As String
            Get
                Return ResourceManager.GetString("Daily Expense Approval Pending Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily Time Off Approval Pending Notification.
        '''</summary>
        Public Shared ReadOnly Property Daily_Time_Off_Approval_Pending_Notification() As String
            Get
                Return ResourceManager.GetString("Daily Time Off Approval Pending Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Notification.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Notification() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Notification To Administrator.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Notification_To_Administrator() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Notification To Administrator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Notification To Employee Manager.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Notification_To_Employee_Manager() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Notification To Employee Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Notification To Project Manager.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Notification_To_Project_Manager() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Notification To Project Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Notification To Team Lead.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Notification_To_Team_Lead() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Notification To Team Lead", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Pending Notification.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Pending_Notification() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Pending Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Pending Notification To Administrator.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Pending_Notification_To_Administrator() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Pending Notification To Administrator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Pending Notification To Employee Manager.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Pending_Notification_To_Employee_Manager() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Pending Notification To Employee Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Pending Notification To Project Manager.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Pending_Notification_To_Project_Manager() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Pending Notification To Project Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily TimeEntry Pending Notification To Team Lead.
        '''</summary>
        Public Shared ReadOnly Property Daily_TimeEntry_Pending_Notification_To_Team_Lead() As String
            Get
                Return ResourceManager.GetString("Daily TimeEntry Pending Notification To Team Lead", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily Timesheet.
        '''</summary>
        Public Shared ReadOnly Property Daily_Timesheet() As String
            Get
                Return ResourceManager.GetString("Daily Timesheet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Daily Timesheet Approval Pending Notification.
        '''</summary>
        Public Shared ReadOnly Property Daily_Timesheet_Approval_Pending_Notification() As String
            Get
                Return ResourceManager.GetString("Daily Timesheet Approval Pending Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Dashboard Setting.
        '''</summary>
        Public Shared ReadOnly Property Dashboard_Setting() As String
            Get
                Return ResourceManager.GetString("Dashboard Setting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Data Source.
        '''</summary>
        Public Shared ReadOnly Property Data_Source() As String
            Get
                Return ResourceManager.GetString("Data Source", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Data Source:.
        '''</summary>
        Public Shared ReadOnly Property Data_Source_() As String
            Get
                Return ResourceManager.GetString("Data Source:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Data Type.
        '''</summary>
        Public Shared ReadOnly Property Data_Type() As String
            Get
                Return ResourceManager.GetString("Data Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Database Backup.
        '''</summary>
        Public Shared ReadOnly Property Database_Backup() As String
            Get
                Return ResourceManager.GetString("Database Backup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Database Field Name.
        '''</summary>
        Public Shared ReadOnly Property Database_Field_Name() As String
            Get
                Return ResourceManager.GetString("Database Field Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Date.
        '''</summary>
        Public Shared ReadOnly Property [Date]() As String
            Get
                Return ResourceManager.GetString("Date", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Date:.
        '''</summary>
        Public Shared ReadOnly Property Date_() As String
            Get
                Return ResourceManager.GetString("Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Date Range:.
        '''</summary>
        Public Shared ReadOnly Property Date_Range_() As String
            Get
                Return ResourceManager.GetString("Date Range:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Day.
        '''</summary>
        Public Shared ReadOnly Property Day() As String
            Get
                Return ResourceManager.GetString("Day", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Day No.
        '''</summary>
        Public Shared ReadOnly Property Day_No() As String
            Get
                Return ResourceManager.GetString("Day No", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Day No..
        '''</summary>
        Public Shared ReadOnly Property Day_No_() As String
            Get
                Return ResourceManager.GetString("Day No.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Day Off.
        '''</summary>
        Public Shared ReadOnly Property Day_Off() As String
            Get
                Return ResourceManager.GetString("Day Off", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Day View.
        '''</summary>
        Public Shared ReadOnly Property Day_View() As String
            Get
                Return ResourceManager.GetString("Day View", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Days.
        '''</summary>
        Public Shared ReadOnly Property Days() As String
            Get
                Return ResourceManager.GetString("Days", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Days Off.
        '''</summary>
        Public Shared ReadOnly Property Days_Off() As String
            Get
                Return ResourceManager.GetString("Days Off", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Days Off:.
        '''</summary>
        Public Shared ReadOnly Property Days_Off_() As String
            Get
                Return ResourceManager.GetString("Days Off:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Deadline.
        '''</summary>
        Public Shared ReadOnly Property Deadline() As String
            Get
                Return ResourceManager.GetString("Deadline", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Deadline:.
        '''</summary>
        Public Shared ReadOnly Property Deadline_() As String
            Get
                Return ResourceManager.GetString("Deadline:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to DeadlineDate.
        '''</summary>
        Public Shared ReadOnly Property DeadlineDate() As String
            Get
                Return ResourceManager.GetString("DeadlineDate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default.
        '''</summary>
        Public Shared ReadOnly Property [Default]() As String
            Get
                Return ResourceManager.GetString("Default", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Default_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Default Billing Rate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Billing Rate:.
        '''</summary>
        Public Shared ReadOnly Property Default_Billing_Rate_() As String
            Get
                Return ResourceManager.GetString("Default Billing Rate:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Cost Center.
        '''</summary>
        Public Shared ReadOnly Property Default_Cost_Center() As String
            Get
                Return ResourceManager.GetString("Default Cost Center", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Currency.
        '''</summary>
        Public Shared ReadOnly Property Default_Currency() As String
            Get
                Return ResourceManager.GetString("Default Currency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Currency:.
        '''</summary>
        Public Shared ReadOnly Property Default_Currency_() As String
            Get
                Return ResourceManager.GetString("Default Currency:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Department.
        '''</summary>
        Public Shared ReadOnly Property Default_Department() As String
            Get
                Return ResourceManager.GetString("Default Department", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Expense Rate:.
        '''</summary>
        Public Shared ReadOnly Property Default_Expense_Rate_() As String
            Get
                Return ResourceManager.GetString("Default Expense Rate:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Location.
        '''</summary>
        Public Shared ReadOnly Property Default_Location() As String
            Get
                Return ResourceManager.GetString("Default Location", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Milestone.
        '''</summary>
        Public Shared ReadOnly Property Default_Milestone() As String
            Get
                Return ResourceManager.GetString("Default Milestone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Page.
        '''</summary>
        Public Shared ReadOnly Property Default_Page() As String
            Get
                Return ResourceManager.GetString("Default Page", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Priority.
        '''</summary>
        Public Shared ReadOnly Property Default_Priority() As String
            Get
                Return ResourceManager.GetString("Default Priority", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Time Entry Mode:.
        '''</summary>
        Public Shared ReadOnly Property Default_Time_Entry_Mode_() As String
            Get
                Return ResourceManager.GetString("Default Time Entry Mode:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default Value.
        '''</summary>
        Public Shared ReadOnly Property Default_Value() As String
            Get
                Return ResourceManager.GetString("Default Value", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Delete_cofirmation.
        '''</summary>
        Public Shared ReadOnly Property Delete_cofirmation() As String
            Get
                Return ResourceManager.GetString("Delete_cofirmation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Delete Selected Item.
        '''</summary>
        Public Shared ReadOnly Property Delete_Selected_Item() As String
            Get
                Return ResourceManager.GetString("Delete Selected Item", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Delete_text.
        '''</summary>
        Public Shared ReadOnly Property Delete_text() As String
            Get
                Return ResourceManager.GetString("Delete_text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Demo.
        '''</summary>
        Public Shared ReadOnly Property Demo() As String
            Get
                Return ResourceManager.GetString("Demo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department.
        '''</summary>
        Public Shared ReadOnly Property Department() As String
            Get
                Return ResourceManager.GetString("Department", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department:.
        '''</summary>
        Public Shared ReadOnly Property Department_() As String
            Get
                Return ResourceManager.GetString("Department:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Code.
        '''</summary>
        Public Shared ReadOnly Property Department_Code() As String
            Get
                Return ResourceManager.GetString("Department Code", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Code:.
        '''</summary>
        Public Shared ReadOnly Property Department_Code_() As String
            Get
                Return ResourceManager.GetString("Department Code:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Id.
        '''</summary>
        Public Shared ReadOnly Property Department_Id() As String
            Get
                Return ResourceManager.GetString("Department Id", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Information.
        '''</summary>
        Public Shared ReadOnly Property Department_Information() As String
            Get
                Return ResourceManager.GetString("Department Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department List.
        '''</summary>
        Public Shared ReadOnly Property Department_List() As String
            Get
                Return ResourceManager.GetString("Department List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department List - List Of All Departments Defined By Account.
        '''</summary>
        Public Shared ReadOnly Property Department_List___List_Of_All_Departments_Defined_By_Account() As String
            Get
                Return ResourceManager.GetString("Department List - List Of All Departments Defined By Account", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Name.
        '''</summary>
        Public Shared ReadOnly Property Department_Name() As String
            Get
                Return ResourceManager.GetString("Department Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Name:.
        '''</summary>
        Public Shared ReadOnly Property Department_Name_() As String
            Get
                Return ResourceManager.GetString("Department Name:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Department Wise Timesheet Report.
        '''</summary>
        Public Shared ReadOnly Property Department_Wise_Timesheet_Report() As String
            Get
                Return ResourceManager.GetString("Department Wise Timesheet Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Departments.
        '''</summary>
        Public Shared ReadOnly Property Departments() As String
            Get
                Return ResourceManager.GetString("Departments", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Description.
        '''</summary>
        Public Shared ReadOnly Property Description() As String
            Get
                Return ResourceManager.GetString("Description", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Description:.
        '''</summary>
        Public Shared ReadOnly Property Description_() As String
            Get
                Return ResourceManager.GetString("Description:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detail Expense Report.
        '''</summary>
        Public Shared ReadOnly Property Detail_Expense_Report() As String
            Get
                Return ResourceManager.GetString("Detail Expense Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detail report of employee absence in specified data range. Helpfull for payroll department to get list of absent in specified date range..
        '''</summary>
        Public Shared ReadOnly Property Detail_report_of_employee_absence_in_specified_data_range__Helpfull_for_payroll_department_to_get_list_of_absent_in_specified_date_range_() As String
            Get
                Return ResourceManager.GetString("Detail report of employee absence in specified data range. Helpfull for payroll department to get list of absent in specified date range.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detail report of employee absence in specified data range.Helpfull for payroll department to get list of absent in specified date range..
        '''</summary>
        Public Shared ReadOnly Property Detail_report_of_employee_absence_in_specified_data_range_Helpfull_for_payroll_department_to_get_list_of_absent_in_specified_date_range_() As String
            Get
                Return ResourceManager.GetString("Detail report of employee absence in specified data range.Helpfull for payroll department to get list of absent in specified date range.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detail Task Report.
        '''</summary>
        Public Shared ReadOnly Property Detail_Task_Report() As String
            Get
                Return ResourceManager.GetString("Detail Task Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detail Time Sheet Report.
        '''</summary>
        Public Shared ReadOnly Property Detail_Time_Sheet_Report() As String
            Get
                Return ResourceManager.GetString("Detail Time Sheet Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detail TimeSheet Report.
        '''</summary>
        Public Shared ReadOnly Property Detail_TimeSheet_Report() As String
            Get
                Return ResourceManager.GetString("Detail TimeSheet Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Detailed.
        '''</summary>
        Public Shared ReadOnly Property Detailed() As String
            Get
                Return ResourceManager.GetString("Detailed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disable Account.
        '''</summary>
        Public Shared ReadOnly Property Disable_Account() As String
            Get
                Return ResourceManager.GetString("Disable Account", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disable My Account.
        '''</summary>
        Public Shared ReadOnly Property Disable_My_Account() As String
            Get
                Return ResourceManager.GetString("Disable My Account", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disable Your Account.
        '''</summary>
        Public Shared ReadOnly Property Disable_Your_Account() As String
            Get
                Return ResourceManager.GetString("Disable Your Account", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disabled.
        '''</summary>
        Public Shared ReadOnly Property Disabled() As String
            Get
                Return ResourceManager.GetString("Disabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disabled:.
        '''</summary>
        Public Shared ReadOnly Property Disabled_() As String
            Get
                Return ResourceManager.GetString("Disabled:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disabled Editing Of Rate:.
        '''</summary>
        Public Shared ReadOnly Property Disabled_Editing_Of_Rate_() As String
            Get
                Return ResourceManager.GetString("Disabled Editing Of Rate:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disabled_text.
        '''</summary>
        Public Shared ReadOnly Property Disabled_text() As String
            Get
                Return ResourceManager.GetString("Disabled_text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Disabling account will stop any activities in your TimeLive account. Your employee will not be able to login in TimeLive..
        '''</summary>
        Public Shared ReadOnly Property Disabling_account_will_stop_any_activities_in_your_TimeLive_account__Your_employee_will_not_be_able_to_login_in_TimeLive_() As String
            Get
                Return ResourceManager.GetString("Disabling account will stop any activities in your TimeLive account. Your employee will not be able to login in TimeLive.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Discription:.
        '''</summary>
        Public Shared ReadOnly Property Discription_() As String
            Get
                Return ResourceManager.GetString("Discription:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Downloadable.
        '''</summary>
        Public Shared ReadOnly Property Downloadable() As String
            Get
                Return ResourceManager.GetString("Downloadable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Duration.
        '''</summary>
        Public Shared ReadOnly Property Duration() As String
            Get
                Return ResourceManager.GetString("Duration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Duration:.
        '''</summary>
        Public Shared ReadOnly Property Duration_() As String
            Get
                Return ResourceManager.GetString("Duration:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Earn Hours.
        '''</summary>
        Public Shared ReadOnly Property Earn_Hours() As String
            Get
                Return ResourceManager.GetString("Earn Hours", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Earn Period.
        '''</summary>
        Public Shared ReadOnly Property Earn_Period() As String
            Get
                Return ResourceManager.GetString("Earn Period", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Earned.
        '''</summary>
        Public Shared ReadOnly Property Earned() As String
            Get
                Return ResourceManager.GetString("Earned", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Earned Hours.
        '''</summary>
        Public Shared ReadOnly Property Earned_Hours() As String
            Get
                Return ResourceManager.GetString("Earned Hours", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit_text.
        '''</summary>
        Public Shared ReadOnly Property Edit_text() As String
            Get
                Return ResourceManager.GetString("Edit_text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Education.
        '''</summary>
        Public Shared ReadOnly Property Education() As String
            Get
                Return ResourceManager.GetString("Education", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Electric Appliances.
        '''</summary>
        Public Shared ReadOnly Property Electric_Appliances() As String
            Get
                Return ResourceManager.GetString("Electric Appliances", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Email Address.
        '''</summary>
        Public Shared ReadOnly Property Email_Address() As String
            Get
                Return ResourceManager.GetString("Email Address", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EMail Address:.
        '''</summary>
        Public Shared ReadOnly Property EMail_Address_() As String
            Get
                Return ResourceManager.GetString("EMail Address:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EMail Notification.
        '''</summary>
        Public Shared ReadOnly Property EMail_Notification() As String
            Get
                Return ResourceManager.GetString("EMail Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EMail Notification Preferences.
        '''</summary>
        Public Shared ReadOnly Property EMail_Notification_Preferences() As String
            Get
                Return ResourceManager.GetString("EMail Notification Preferences", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EMail Preference.
        '''</summary>
        Public Shared ReadOnly Property EMail_Preference() As String
            Get
                Return ResourceManager.GetString("EMail Preference", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EMailAddress.
        '''</summary>
        Public Shared ReadOnly Property EMailAddress() As String
            Get
                Return ResourceManager.GetString("EMailAddress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employed.
        '''</summary>
        Public Shared ReadOnly Property Employed() As String
            Get
                Return ResourceManager.GetString("Employed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee.
        '''</summary>
        Public Shared ReadOnly Property Employee() As String
            Get
                Return ResourceManager.GetString("Employee", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee:.
        '''</summary>
        Public Shared ReadOnly Property Employee_() As String
            Get
                Return ResourceManager.GetString("Employee:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Absence Detail Report.
        '''</summary>
        Public Shared ReadOnly Property Employee_Absence_Detail_Report() As String
            Get
                Return ResourceManager.GetString("Employee Absence Detail Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Add Notification.
        '''</summary>
        Public Shared ReadOnly Property Employee_Add_Notification() As String
            Get
                Return ResourceManager.GetString("Employee Add Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Attendance.
        '''</summary>
        Public Shared ReadOnly Property Employee_Attendance() As String
            Get
                Return ResourceManager.GetString("Employee Attendance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Attendance Information.
        '''</summary>
        Public Shared ReadOnly Property Employee_Attendance_Information() As String
            Get
                Return ResourceManager.GetString("Employee Attendance Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Attendance List.
        '''</summary>
        Public Shared ReadOnly Property Employee_Attendance_List() As String
            Get
                Return ResourceManager.GetString("Employee Attendance List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Attendance Summary Report.
        '''</summary>
        Public Shared ReadOnly Property Employee_Attendance_Summary_Report() As String
            Get
                Return ResourceManager.GetString("Employee Attendance Summary Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Code.
        '''</summary>
        Public Shared ReadOnly Property Employee_Code() As String
            Get
                Return ResourceManager.GetString("Employee Code", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Code:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Code_() As String
            Get
                Return ResourceManager.GetString("Employee Code:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Cost.
        '''</summary>
        Public Shared ReadOnly Property Employee_Cost() As String
            Get
                Return ResourceManager.GetString("Employee Cost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Cost (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Employee_Cost__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Employee Cost (BaseCurrency)", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Id.
        '''</summary>
        Public Shared ReadOnly Property Employee_Id() As String
            Get
                Return ResourceManager.GetString("Employee Id", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Information.
        '''</summary>
        Public Shared ReadOnly Property Employee_Information() As String
            Get
                Return ResourceManager.GetString("Employee Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee List.
        '''</summary>
        Public Shared ReadOnly Property Employee_List() As String
            Get
                Return ResourceManager.GetString("Employee List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee List Report.
        '''</summary>
        Public Shared ReadOnly Property Employee_List_Report() As String
            Get
                Return ResourceManager.GetString("Employee List Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Manager.
        '''</summary>
        Public Shared ReadOnly Property Employee_Manager() As String
            Get
                Return ResourceManager.GetString("Employee Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Manager:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Manager_() As String
            Get
                Return ResourceManager.GetString("Employee Manager:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Manager Expense Entry Approvals.
        '''</summary>
        Public Shared ReadOnly Property Employee_Manager_Expense_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Employee Manager Expense Entry Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Manager Time Entry Approvals.
        '''</summary>
        Public Shared ReadOnly Property Employee_Manager_Time_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Employee Manager Time Entry Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Manager Time Off Approvals.
        '''</summary>
        Public Shared ReadOnly Property Employee_Manager_Time_Off_Approvals() As String
            Get
                Return ResourceManager.GetString("Employee Manager Time Off Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Name.
        '''</summary>
        Public Shared ReadOnly Property Employee_Name() As String
            Get
                Return ResourceManager.GetString("Employee Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Name:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Name_() As String
            Get
                Return ResourceManager.GetString("Employee Name:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Project.
        '''</summary>
        Public Shared ReadOnly Property Employee_Project() As String
            Get
                Return ResourceManager.GetString("Employee Project", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Project Utilization Report.
        '''</summary>
        Public Shared ReadOnly Property Employee_Project_Utilization_Report() As String
            Get
                Return ResourceManager.GetString("Employee Project Utilization Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Rate.
        '''</summary>
        Public Shared ReadOnly Property Employee_Rate() As String
            Get
                Return ResourceManager.GetString("Employee Rate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Rate:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Rate_() As String
            Get
                Return ResourceManager.GetString("Employee Rate:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Rate (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Employee_Rate__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Employee Rate (BaseCurrency)", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Rate Currency.
        '''</summary>
        Public Shared ReadOnly Property Employee_Rate_Currency() As String
            Get
                Return ResourceManager.GetString("Employee Rate Currency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Rate Currency:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Rate_Currency_() As String
            Get
                Return ResourceManager.GetString("Employee Rate Currency:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Status:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Status_() As String
            Get
                Return ResourceManager.GetString("Employee Status:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Time Of Policy:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Time_Of_Policy_() As String
            Get
                Return ResourceManager.GetString("Employee Time Of Policy:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Time off.
        '''</summary>
        Public Shared ReadOnly Property Employee_Time_off() As String
            Get
                Return ResourceManager.GetString("Employee Time off", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Time Off Detail.
        '''</summary>
        Public Shared ReadOnly Property Employee_Time_Off_Detail() As String
            Get
                Return ResourceManager.GetString("Employee Time Off Detail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Timesheet Submission Status Report.
        '''</summary>
        Public Shared ReadOnly Property Employee_Timesheet_Submission_Status_Report() As String
            Get
                Return ResourceManager.GetString("Employee Timesheet Submission Status Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Type.
        '''</summary>
        Public Shared ReadOnly Property Employee_Type() As String
            Get
                Return ResourceManager.GetString("Employee Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Type:.
        '''</summary>
        Public Shared ReadOnly Property Employee_Type_() As String
            Get
                Return ResourceManager.GetString("Employee Type:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Type Information.
        '''</summary>
        Public Shared ReadOnly Property Employee_Type_Information() As String
            Get
                Return ResourceManager.GetString("Employee Type Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Type List.
        '''</summary>
        Public Shared ReadOnly Property Employee_Type_List() As String
            Get
                Return ResourceManager.GetString("Employee Type List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employee Types.
        '''</summary>
        Public Shared ReadOnly Property Employee_Types() As String
            Get
                Return ResourceManager.GetString("Employee Types", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EmployeeList-ListOfAllEmployeesDefinedByAccount.
        '''</summary>
        Public Shared ReadOnly Property EmployeeList_ListOfAllEmployeesDefinedByAccount() As String
            Get
                Return ResourceManager.GetString("EmployeeList-ListOfAllEmployeesDefinedByAccount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employees.
        '''</summary>
        Public Shared ReadOnly Property Employees() As String
            Get
                Return ResourceManager.GetString("Employees", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Employees:.
        '''</summary>
        Public Shared ReadOnly Property Employees_() As String
            Get
                Return ResourceManager.GetString("Employees:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enable Disable.
        '''</summary>
        Public Shared ReadOnly Property Enable_Disable() As String
            Get
                Return ResourceManager.GetString("Enable Disable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enabled.
        '''</summary>
        Public Shared ReadOnly Property Enabled() As String
            Get
                Return ResourceManager.GetString("Enabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to End Date.
        '''</summary>
        Public Shared ReadOnly Property End_Date() As String
            Get
                Return ResourceManager.GetString("End Date", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to End Date:.
        '''</summary>
        Public Shared ReadOnly Property End_Date_() As String
            Get
                Return ResourceManager.GetString("End Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to End Time.
        '''</summary>
        Public Shared ReadOnly Property End_Time() As String
            Get
                Return ResourceManager.GetString("End Time", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to End Timer.
        '''</summary>
        Public Shared ReadOnly Property End_Timer() As String
            Get
                Return ResourceManager.GetString("End Timer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to End Timer and Save.
        '''</summary>
        Public Shared ReadOnly Property End_Timer_and_Save() As String
            Get
                Return ResourceManager.GetString("End Timer and Save", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to EndTime.
        '''</summary>
        Public Shared ReadOnly Property EndTime() As String
            Get
                Return ResourceManager.GetString("EndTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Entered.
        '''</summary>
        Public Shared ReadOnly Property Entered() As String
            Get
                Return ResourceManager.GetString("Entered", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Entertainment.
        '''</summary>
        Public Shared ReadOnly Property Entertainment() As String
            Get
                Return ResourceManager.GetString("Entertainment", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Entry View Type.
        '''</summary>
        Public Shared ReadOnly Property Entry_View_Type() As String
            Get
                Return ResourceManager.GetString("Entry View Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Estimated Amount (Base Currency).
        '''</summary>
        Public Shared ReadOnly Property Estimated_Amount__Base_Currency_() As String
            Get
                Return ResourceManager.GetString("Estimated Amount (Base Currency)", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Estimated Cost.
        '''</summary>
        Public Shared ReadOnly Property Estimated_Cost() As String
            Get
                Return ResourceManager.GetString("Estimated Cost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Estimated Cost:.
        '''</summary>
        Public Shared ReadOnly Property Estimated_Cost_() As String
            Get
                Return ResourceManager.GetString("Estimated Cost:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Estimated Cost (BaseCurrency).
        '''</summary>
        Public Shared ReadOnly Property Estimated_Cost__BaseCurrency_() As String
            Get
                Return ResourceManager.GetString("Estimated Cost (BaseCurrency)", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
