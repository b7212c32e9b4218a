Namespace Resources.TimeLive

    Partial Public Class Web

        '''<summary>
        '''  Looks up a localized string similar to Tax 2.
        '''</summary>
        Public Shared ReadOnly Property Tax_2() As String
            Get
                Return ResourceManager.GetString("Tax 2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax 2:.
        '''</summary>
        Public Shared ReadOnly Property Tax_2_() As String
            Get
                Return ResourceManager.GetString("Tax 2:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Amount.
        '''</summary>
        Public Shared ReadOnly Property Tax_Amount() As String
            Get
                Return ResourceManager.GetString("Tax Amount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Code.
        '''</summary>
        Public Shared ReadOnly Property Tax_Code() As String
            Get
                Return ResourceManager.GetString("Tax Code", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Code:.
        '''</summary>
        Public Shared ReadOnly Property Tax_Code_() As String
            Get
                Return ResourceManager.GetString("Tax Code:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Code Information.
        '''</summary>
        Public Shared ReadOnly Property Tax_Code_Information() As String
            Get
                Return ResourceManager.GetString("Tax Code Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Zone.
        '''</summary>
        Public Shared ReadOnly Property Tax_Zone() As String
            Get
                Return ResourceManager.GetString("Tax Zone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Zone:.
        '''</summary>
        Public Shared ReadOnly Property Tax_Zone_() As String
            Get
                Return ResourceManager.GetString("Tax Zone:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Zone Information.
        '''</summary>
        Public Shared ReadOnly Property Tax_Zone_Information() As String
            Get
                Return ResourceManager.GetString("Tax Zone Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tax Zone List.
        '''</summary>
        Public Shared ReadOnly Property Tax_Zone_List() As String
            Get
                Return ResourceManager.GetString("Tax Zone List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TaxAmount.
        '''</summary>
        Public Shared ReadOnly Property TaxAmount() As String
            Get
                Return ResourceManager.GetString("TaxAmount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TaxCode 1.
        '''</summary>
        Public Shared ReadOnly Property TaxCode_1() As String
            Get
                Return ResourceManager.GetString("TaxCode 1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TaxCode 2.
        '''</summary>
        Public Shared ReadOnly Property TaxCode_2() As String
            Get
                Return ResourceManager.GetString("TaxCode 2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Taxi.
        '''</summary>
        Public Shared ReadOnly Property Taxi() As String
            Get
                Return ResourceManager.GetString("Taxi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team.
        '''</summary>
        Public Shared ReadOnly Property Team() As String
            Get
                Return ResourceManager.GetString("Team", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team Based Collaboration.
        '''</summary>
        Public Shared ReadOnly Property Team_Based_Collaboration() As String
            Get
                Return ResourceManager.GetString("Team Based Collaboration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team Lead:.
        '''</summary>
        Public Shared ReadOnly Property Team_Lead_() As String
            Get
                Return ResourceManager.GetString("Team Lead:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team Lead --&gt; Client.
        '''</summary>
        Public Shared ReadOnly Property Team_Lead_____Client() As String
            Get
                Return ResourceManager.GetString("Team Lead --> Client", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team Lead --&gt; Project Manager.
        '''</summary>
        Public Shared ReadOnly Property Team_Lead_____Project_Manager() As String
            Get
                Return ResourceManager.GetString("Team Lead --> Project Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team Lead -&gt; Project Manager.
        '''</summary>
        Public Shared ReadOnly Property Team_Lead___gt__Project_Manager() As String
            Get
                Return ResourceManager.GetString("Team Lead -&gt; Project Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Team Leader.
        '''</summary>
        Public Shared ReadOnly Property Team_Leader() As String
            Get
                Return ResourceManager.GetString("Team Leader", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TeamLead.
        '''</summary>
        Public Shared ReadOnly Property TeamLead() As String
            Get
                Return ResourceManager.GetString("TeamLead", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Technology.
        '''</summary>
        Public Shared ReadOnly Property Technology() As String
            Get
                Return ResourceManager.GetString("Technology", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Telephone.
        '''</summary>
        Public Shared ReadOnly Property Telephone() As String
            Get
                Return ResourceManager.GetString("Telephone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Telephone:.
        '''</summary>
        Public Shared ReadOnly Property Telephone_() As String
            Get
                Return ResourceManager.GetString("Telephone:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Telephone1.
        '''</summary>
        Public Shared ReadOnly Property Telephone1() As String
            Get
                Return ResourceManager.GetString("Telephone1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Telephone1:.
        '''</summary>
        Public Shared ReadOnly Property Telephone1_() As String
            Get
                Return ResourceManager.GetString("Telephone1:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Telephone2.
        '''</summary>
        Public Shared ReadOnly Property Telephone2() As String
            Get
                Return ResourceManager.GetString("Telephone2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Telephone2:.
        '''</summary>
        Public Shared ReadOnly Property Telephone2_() As String
            Get
                Return ResourceManager.GetString("Telephone2:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Terminated.
        '''</summary>
        Public Shared ReadOnly Property Terminated() As String
            Get
                Return ResourceManager.GetString("Terminated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Termination Date:.
        '''</summary>
        Public Shared ReadOnly Property Termination_Date_() As String
            Get
                Return ResourceManager.GetString("Termination Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Terminology Name.
        '''</summary>
        Public Shared ReadOnly Property Terminology_Name() As String
            Get
                Return ResourceManager.GetString("Terminology Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Thank you for your interest your TimeLive account has been activated..
        '''</summary>
        Public Shared ReadOnly Property Thank_you_for_your_interest_your_TimeLive_account_has_been_activated_() As String
            Get
                Return ResourceManager.GetString("Thank you for your interest your TimeLive account has been activated.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This Email Address will be [Administrator] login name..
        '''</summary>
        Public Shared ReadOnly Property This_Email_Address_will_be__Administrator__login_name_() As String
            Get
                Return ResourceManager.GetString("This Email Address will be [Administrator] login name.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string asking the user to register on the website instead.
        '''</summary>
        Public Shared ReadOnly Property This_is_not_a_valid_email_address__If_you_would_like_to_register__please_login_into_www_dratera_com__Thank_you_() As String
            Get
                Return ResourceManager.GetString("This is not a valid email address. If you would like to register, please login into " &
                        "www.dratera.com. Thank you.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is not a valid email address. If you would like to register please login into Thank you..
        '''</summary>
        Public Shared ReadOnly Property This_is_not_a_valid_email_address__If_you_would_like_to_register_please_login_into_Thank_you_() As String
            Get
                Return ResourceManager.GetString("This is not a valid email address. If you would like to register please login into Thank yo" &
                        "u.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Thu.
        '''</summary>
        Public Shared ReadOnly Property Thu() As String
            Get
                Return ResourceManager.GetString("Thu", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Thursday.
        '''</summary>
        Public Shared ReadOnly Property Thursday() As String
            Get
                Return ResourceManager.GetString("Thursday", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time.
        '''</summary>
        Public Shared ReadOnly Property Time() As String
            Get
                Return ResourceManager.GetString("Time", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time:.
        '''</summary>
        Public Shared ReadOnly Property Time_() As String
            Get
                Return ResourceManager.GetString("Time:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Billing List.
        '''</summary>
        Public Shared ReadOnly Property Time_Billing_List() As String
            Get
                Return ResourceManager.GetString("Time Billing List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Billing Worksheet.
        '''</summary>
        Public Shared ReadOnly Property Time_Billing_Worksheet() As String
            Get
                Return ResourceManager.GetString("Time Billing Worksheet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry() As String
            Get
                Return ResourceManager.GetString("Time Entry", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Approval Activity.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Approval_Activity() As String
            Get
                Return ResourceManager.GetString("Time Entry Approval Activity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Approver.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Approver() As String
            Get
                Return ResourceManager.GetString("Time Entry Approver", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Archive.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Archive() As String
            Get
                Return ResourceManager.GetString("Time Entry Archive", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Date.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Date() As String
            Get
                Return ResourceManager.GetString("Time Entry Date", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Date:.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Date_() As String
            Get
                Return ResourceManager.GetString("Time Entry Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Date :.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Date__() As String
            Get
                Return ResourceManager.GetString("Time Entry Date :", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Day View.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Day_View() As String
            Get
                Return ResourceManager.GetString("Time Entry Day View", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry DayView.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_DayView() As String
            Get
                Return ResourceManager.GetString("Time Entry DayView", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Format.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Format() As String
            Get
                Return ResourceManager.GetString("Time Entry Format", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Period.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Period() As String
            Get
                Return ResourceManager.GetString("Time Entry Period", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Period View.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Period_View() As String
            Get
                Return ResourceManager.GetString("Time Entry Period View", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Status - Approved.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Status___Approved() As String
            Get
                Return ResourceManager.GetString("Time Entry Status - Approved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Status - Not Submitted.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Status___Not_Submitted() As String
            Get
                Return ResourceManager.GetString("Time Entry Status - Not Submitted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Status - Rejected.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Status___Rejected() As String
            Get
                Return ResourceManager.GetString("Time Entry Status - Rejected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Status - Submitted.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Status___Submitted() As String
            Get
                Return ResourceManager.GetString("Time Entry Status - Submitted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Time Card View.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Time_Card_View() As String
            Get
                Return ResourceManager.GetString("Time Entry Time Card View", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Week View.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Week_View() As String
            Get
                Return ResourceManager.GetString("Time Entry Week View", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Entry Week View Read-only.
        '''</summary>
        Public Shared ReadOnly Property Time_Entry_Week_View_Read_only() As String
            Get
                Return ResourceManager.GetString("Time Entry Week View Read-only", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Expense Billing.
        '''</summary>
        Public Shared ReadOnly Property Time_Expense_Billing() As String
            Get
                Return ResourceManager.GetString("Time Expense Billing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Expense Billing List.
        '''</summary>
        Public Shared ReadOnly Property Time_Expense_Billing_List() As String
            Get
                Return ResourceManager.GetString("Time Expense Billing List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Expense Invoice.
        '''</summary>
        Public Shared ReadOnly Property Time_Expense_Invoice() As String
            Get
                Return ResourceManager.GetString("Time Expense Invoice", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Expense Invoice List.
        '''</summary>
        Public Shared ReadOnly Property Time_Expense_Invoice_List() As String
            Get
                Return ResourceManager.GetString("Time Expense Invoice List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time In.
        '''</summary>
        Public Shared ReadOnly Property Time_In() As String
            Get
                Return ResourceManager.GetString("Time In", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off.
        '''</summary>
        Public Shared ReadOnly Property Time_Off() As String
            Get
                Return ResourceManager.GetString("Time Off", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Approval.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Approval() As String
            Get
                Return ResourceManager.GetString("Time Off Approval", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Approval Type:.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Approval_Type_() As String
            Get
                Return ResourceManager.GetString("Time Off Approval Type:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Approved Notification.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Approved_Notification() As String
            Get
                Return ResourceManager.GetString("Time Off Approved Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Description.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Description() As String
            Get
                Return ResourceManager.GetString("Time Off Description", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off End Date:.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_End_Date_() As String
            Get
                Return ResourceManager.GetString("Time Off End Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policies.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policies() As String
            Get
                Return ResourceManager.GetString("Time Off Policies", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policies Detail.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policies_Detail() As String
            Get
                Return ResourceManager.GetString("Time Off Policies Detail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policies Detail List.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policies_Detail_List() As String
            Get
                Return ResourceManager.GetString("Time Off Policies Detail List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policy.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policy() As String
            Get
                Return ResourceManager.GetString("Time Off Policy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policy:.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policy_() As String
            Get
                Return ResourceManager.GetString("Time Off Policy:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policy Information.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policy_Information() As String
            Get
                Return ResourceManager.GetString("Time Off Policy Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Policy List.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Policy_List() As String
            Get
                Return ResourceManager.GetString("Time Off Policy List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Rejected Notification.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Rejected_Notification() As String
            Get
                Return ResourceManager.GetString("Time Off Rejected Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Request.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Request() As String
            Get
                Return ResourceManager.GetString("Time Off Request", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Request Information.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Request_Information() As String
            Get
                Return ResourceManager.GetString("Time Off Request Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Request Required:.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Request_Required_() As String
            Get
                Return ResourceManager.GetString("Time Off Request Required:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Setup.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Setup() As String
            Get
                Return ResourceManager.GetString("Time Off Setup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Start Date:.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Start_Date_() As String
            Get
                Return ResourceManager.GetString("Time Off Start Date:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Status.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Status() As String
            Get
                Return ResourceManager.GetString("Time Off Status", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Type.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Type() As String
            Get
                Return ResourceManager.GetString("Time Off Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Types.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Types() As String
            Get
                Return ResourceManager.GetString("Time Off Types", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Types:.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Types_() As String
            Get
                Return ResourceManager.GetString("Time Off Types:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Types Information.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Types_Information() As String
            Get
                Return ResourceManager.GetString("Time Off Types Information", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Off Types List.
        '''</summary>
        Public Shared ReadOnly Property Time_Off_Types_List() As String
            Get
                Return ResourceManager.GetString("Time Off Types List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Out.
        '''</summary>
        Public Shared ReadOnly Property Time_Out() As String
            Get
                Return ResourceManager.GetString("Time Out", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Sheet.
        '''</summary>
        Public Shared ReadOnly Property Time_Sheet() As String
            Get
                Return ResourceManager.GetString("Time Sheet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Sheet Approval.
        '''</summary>
        Public Shared ReadOnly Property Time_Sheet_Approval() As String
            Get
                Return ResourceManager.GetString("Time Sheet Approval", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Sheet Approval Type.
        '''</summary>
        Public Shared ReadOnly Property Time_Sheet_Approval_Type() As String
            Get
                Return ResourceManager.GetString("Time Sheet Approval Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Sheet Approval Type:.
        '''</summary>
        Public Shared ReadOnly Property Time_Sheet_Approval_Type_() As String
            Get
                Return ResourceManager.GetString("Time Sheet Approval Type:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Time Sheet Approvals.
        '''</summary>
        Public Shared ReadOnly Property Time_Sheet_Approvals() As String
            Get
                Return ResourceManager.GetString("Time Sheet Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeEntry_Validation.
        '''</summary>
        Public Shared ReadOnly Property TimeEntry_Validation() As String
            Get
                Return ResourceManager.GetString("TimeEntry_Validation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeEntryDate.
        '''</summary>
        Public Shared ReadOnly Property TimeEntryDate() As String
            Get
                Return ResourceManager.GetString("TimeEntryDate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeIn.
        '''</summary>
        Public Shared ReadOnly Property TimeIn() As String
            Get
                Return ResourceManager.GetString("TimeIn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeLive supports unlimited users support up to 30 days. After 30 days it converts to 5 users free account.
        '''</summary>
        Public Shared ReadOnly Property TimeLive_supports_unlimited_users_support_up_to_30_days__After_30_days_it_converts_to_5_users_free_account() As String
            Get
                Return ResourceManager.GetString("TimeLive supports unlimited users support up to 30 days. After 30 days it converts to 5 users " &
                        "free account", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeOut.
        '''</summary>
        Public Shared ReadOnly Property TimeOut() As String
            Get
                Return ResourceManager.GetString("TimeOut", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timer.
        '''</summary>
        Public Shared ReadOnly Property Timer() As String
            Get
                Return ResourceManager.GetString("Timer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TIMESHEET.
        '''</summary>
        Public Shared ReadOnly Property TIMESHEET() As String
            Get
                Return ResourceManager.GetString("TIMESHEET", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet &amp; Expense Sheet Print Info:.
        '''</summary>
        Public Shared ReadOnly Property Timesheet___Expense_Sheet_Print_Info_() As String
            Get
                Return ResourceManager.GetString("Timesheet & Expense Sheet Print Info:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet / Project / Billing.
        '''</summary>
        Public Shared ReadOnly Property Timesheet___Project___Billing() As String
            Get
                Return ResourceManager.GetString("Timesheet / Project / Billing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeSheet Approval.
        '''</summary>
        Public Shared ReadOnly Property TimeSheet_Approval() As String
            Get
                Return ResourceManager.GetString("TimeSheet Approval", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Approval Activity.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Approval_Activity() As String
            Get
                Return ResourceManager.GetString("Timesheet Approval Activity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Approval Detail.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Approval_Detail() As String
            Get
                Return ResourceManager.GetString("Timesheet Approval Detail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Approval Type.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Approval_Type() As String
            Get
                Return ResourceManager.GetString("Timesheet Approval Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Approved Notification.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Approved_Notification() As String
            Get
                Return ResourceManager.GetString("Timesheet Approved Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Approved Notification To Approver.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Approved_Notification_To_Approver() As String
            Get
                Return ResourceManager.GetString("Timesheet Approved Notification To Approver", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Audit.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Audit() As String
            Get
                Return ResourceManager.GetString("Timesheet Audit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Audit Trail Report.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Audit_Trail_Report() As String
            Get
                Return ResourceManager.GetString("Timesheet Audit Trail Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Billing List.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Billing_List() As String
            Get
                Return ResourceManager.GetString("Timesheet Billing List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Description.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Description() As String
            Get
                Return ResourceManager.GetString("Timesheet Description", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Due Notification.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Due_Notification() As String
            Get
                Return ResourceManager.GetString("Timesheet Due Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Overdue Notification.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Overdue_Notification() As String
            Get
                Return ResourceManager.GetString("Timesheet Overdue Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Overdue Notification To Administrator.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Overdue_Notification_To_Administrator() As String
            Get
                Return ResourceManager.GetString("Timesheet Overdue Notification To Administrator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Overdue Notification To Employee Manager.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Overdue_Notification_To_Employee_Manager() As String
            Get
                Return ResourceManager.GetString("Timesheet Overdue Notification To Employee Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Overdue Notification To Project Manager.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Overdue_Notification_To_Project_Manager() As String
            Get
                Return ResourceManager.GetString("Timesheet Overdue Notification To Project Manager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Overdue Notification To Team Lead.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Overdue_Notification_To_Team_Lead() As String
            Get
                Return ResourceManager.GetString("Timesheet Overdue Notification To Team Lead", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Period.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Period() As String
            Get
                Return ResourceManager.GetString("Timesheet Period", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Period Audit.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Period_Audit() As String
            Get
                Return ResourceManager.GetString("Timesheet Period Audit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Period List.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Period_List() As String
            Get
                Return ResourceManager.GetString("Timesheet Period List", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Period Type.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Period_Type() As String
            Get
                Return ResourceManager.GetString("Timesheet Period Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Period Type:.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Period_Type_() As String
            Get
                Return ResourceManager.GetString("Timesheet Period Type:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Period Types.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Period_Types() As String
            Get
                Return ResourceManager.GetString("Timesheet Period Types", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Periods.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Periods() As String
            Get
                Return ResourceManager.GetString("Timesheet Periods", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Print.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Print() As String
            Get
                Return ResourceManager.GetString("Timesheet Print", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Print Footer:.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Print_Footer_() As String
            Get
                Return ResourceManager.GetString("Timesheet Print Footer:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Rejected Notification.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Rejected_Notification() As String
            Get
                Return ResourceManager.GetString("Timesheet Rejected Notification", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Rejected Notification To Approver.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Rejected_Notification_To_Approver() As String
            Get
                Return ResourceManager.GetString("Timesheet Rejected Notification To Approver", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Setup.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Setup() As String
            Get
                Return ResourceManager.GetString("Timesheet Setup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Status.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Status() As String
            Get
                Return ResourceManager.GetString("Timesheet Status", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Status:.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Status_() As String
            Get
                Return ResourceManager.GetString("Timesheet Status:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Status :.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Status__() As String
            Get
                Return ResourceManager.GetString("Timesheet Status :", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Submission Report.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Submission_Report() As String
            Get
                Return ResourceManager.GetString("Timesheet Submission Report", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Total:.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Total_() As String
            Get
                Return ResourceManager.GetString("Timesheet Total:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timesheet Total :.
        '''</summary>
        Public Shared ReadOnly Property Timesheet_Total__() As String
            Get
                Return ResourceManager.GetString("Timesheet Total :", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timezone.
        '''</summary>
        Public Shared ReadOnly Property Timezone() As String
            Get
                Return ResourceManager.GetString("Timezone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TimeZone:.
        '''</summary>
        Public Shared ReadOnly Property TimeZone_() As String
            Get
                Return ResourceManager.GetString("TimeZone:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Title.
        '''</summary>
        Public Shared ReadOnly Property Title() As String
            Get
                Return ResourceManager.GetString("Title", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Title:.
        '''</summary>
        Public Shared ReadOnly Property Title_() As String
            Get
                Return ResourceManager.GetString("Title:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized toll-free number label.
        '''</summary>
        Public Shared ReadOnly Property Toll_Free__1_866_252_2107() As String
            Get
                Return ResourceManager.GetString("Toll Free: 1-866-252-2107", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized toll-free number label.
        '''</summary>
        Public Shared ReadOnly Property Toll_Free__1_888_666_8154() As String
            Get
                Return ResourceManager.GetString("Toll Free: 1-888-666-8154", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tolls.
        '''</summary>
        Public Shared ReadOnly Property Tolls() As String
            Get
                Return ResourceManager.GetString("Tolls", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total.
        '''</summary>
        Public Shared ReadOnly Property Total() As String
            Get
                Return ResourceManager.GetString("Total", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total:.
        '''</summary>
        Public Shared ReadOnly Property Total_() As String
            Get
                Return ResourceManager.GetString("Total:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Amount.
        '''</summary>
        Public Shared ReadOnly Property Total_Amount() As String
            Get
                Return ResourceManager.GetString("Total Amount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Duration.
        '''</summary>
        Public Shared ReadOnly Property Total_Duration() As String
            Get
                Return ResourceManager.GetString("Total Duration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Hours.
        '''</summary>
        Public Shared ReadOnly Property Total_Hours() As String
            Get
                Return ResourceManager.GetString("Total Hours", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Reimbursement.
        '''</summary>
        Public Shared ReadOnly Property Total_Reimbursement() As String
            Get
                Return ResourceManager.GetString("Total Reimbursement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Reimbursement:.
        '''</summary>
        Public Shared ReadOnly Property Total_Reimbursement_() As String
            Get
                Return ResourceManager.GetString("Total Reimbursement:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Time.
        '''</summary>
        Public Shared ReadOnly Property Total_Time() As String
            Get
                Return ResourceManager.GetString("Total Time", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Time:.
        '''</summary>
        Public Shared ReadOnly Property Total_Time_() As String
            Get
                Return ResourceManager.GetString("Total Time:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Total Time Format:.
        '''</summary>
        Public Shared ReadOnly Property Total_Time_Format_() As String
            Get
                Return ResourceManager.GetString("Total Time Format:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TotalAbsent.
        '''</summary>
        Public Shared ReadOnly Property TotalAbsent() As String
            Get
                Return ResourceManager.GetString("TotalAbsent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TotalHours.
        '''</summary>
        Public Shared ReadOnly Property TotalHours() As String
            Get
                Return ResourceManager.GetString("TotalHours", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TotalPresent.
        '''</summary>
        Public Shared ReadOnly Property TotalPresent() As String
            Get
                Return ResourceManager.GetString("TotalPresent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TotalTime.
        '''</summary>
        Public Shared ReadOnly Property TotalTime() As String
            Get
                Return ResourceManager.GetString("TotalTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TR.
        '''</summary>
        Public Shared ReadOnly Property TR() As String
            Get
                Return ResourceManager.GetString("TR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Track and Monitor.
        '''</summary>
        Public Shared ReadOnly Property Track_and_Monitor() As String
            Get
                Return ResourceManager.GetString("Track and Monitor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Track and Monitor Your bugs.
        '''</summary>
        Public Shared ReadOnly Property Track_and_Monitor_Your_bugs() As String
            Get
                Return ResourceManager.GetString("Track and Monitor Your bugs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Track and monitor your projects / tasks / timesheets / expenses / bugs with easy to use reports and graphs..
        '''</summary>
        Public Shared ReadOnly Property Track_and_monitor_your_projects___tasks___timesheets___expenses___bugs_with_easy_to_use_reports_and_graphs_() As String
            Get
                Return ResourceManager.GetString("Track and monitor your projects / tasks / timesheets / expenses / bugs with easy to use repor" &
                        "ts and graphs.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Training.
        '''</summary>
        Public Shared ReadOnly Property Training() As String
            Get
                Return ResourceManager.GetString("Training", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Travel.
        '''</summary>
        Public Shared ReadOnly Property Travel() As String
            Get
                Return ResourceManager.GetString("Travel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Trial.
        '''</summary>
        Public Shared ReadOnly Property Trial() As String
            Get
                Return ResourceManager.GetString("Trial", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Trouble Accessing Your Account.
        '''</summary>
        Public Shared ReadOnly Property Trouble_Accessing_Your_Account() As String
            Get
                Return ResourceManager.GetString("Trouble Accessing Your Account", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tue.
        '''</summary>
        Public Shared ReadOnly Property Tue() As String
            Get
                Return ResourceManager.GetString("Tue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Tuesday.
        '''</summary>
        Public Shared ReadOnly Property Tuesday() As String
            Get
                Return ResourceManager.GetString("Tuesday", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Type.
        '''</summary>
        Public Shared ReadOnly Property Type() As String
            Get
                Return ResourceManager.GetString("Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Un Approved.
        '''</summary>
        Public Shared ReadOnly Property Un_Approved() As String
            Get
                Return ResourceManager.GetString("Un Approved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Un Billable.
        '''</summary>
        Public Shared ReadOnly Property Un_Billable() As String
            Get
                Return ResourceManager.GetString("Un Billable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Un Completed.
        '''</summary>
        Public Shared ReadOnly Property Un_Completed() As String
            Get
                Return ResourceManager.GetString("Un Completed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unable To Activate License.
        '''</summary>
        Public Shared ReadOnly Property Unable_To_Activate_License() As String
            Get
                Return ResourceManager.GetString("Unable To Activate License", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to UnActive.
        '''</summary>
        Public Shared ReadOnly Property UnActive() As String
            Get
                Return ResourceManager.GetString("UnActive", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Uncompleted.
        '''</summary>
        Public Shared ReadOnly Property Uncompleted() As String
            Get
                Return ResourceManager.GetString("Uncompleted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to United Kingdom, Pounds.
        '''</summary>
        Public Shared ReadOnly Property United_Kingdom__Pounds() As String
            Get
                Return ResourceManager.GetString("United Kingdom, Pounds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to United State Dollar.
        '''</summary>
        Public Shared ReadOnly Property United_State_Dollar() As String
            Get
                Return ResourceManager.GetString("United State Dollar", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unlimited User Support Expiry:.
        '''</summary>
        Public Shared ReadOnly Property Unlimited_User_Support_Expiry_() As String
            Get
                Return ResourceManager.GetString("Unlimited User Support Expiry:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unlimited users support expiry:.
        '''</summary>
        Public Shared ReadOnly Property Unlimited_users_support_expiry_() As String
            Get
                Return ResourceManager.GetString("Unlimited users support expiry:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to UnPaid.
        '''</summary>
        Public Shared ReadOnly Property UnPaid() As String
            Get
                Return ResourceManager.GetString("UnPaid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update.
        '''</summary>
        Public Shared ReadOnly Property Update() As String
            Get
                Return ResourceManager.GetString("Update", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update all record within this range.
        '''</summary>
        Public Shared ReadOnly Property Update_all_record_within_this_range() As String
            Get
                Return ResourceManager.GetString("Update all record within this range", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update all records within this range:.
        '''</summary>
        Public Shared ReadOnly Property Update_all_records_within_this_range_() As String
            Get
                Return ResourceManager.GetString("Update all records within this range:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update By.
        '''</summary>
        Public Shared ReadOnly Property Update_By() As String
            Get
                Return ResourceManager.GetString("Update By", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Currencies.
        '''</summary>
        Public Shared ReadOnly Property Update_Currencies() As String
            Get
                Return ResourceManager.GetString("Update Currencies", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Date.
        '''</summary>
        Public Shared ReadOnly Property Update_Date() As String
            Get
                Return ResourceManager.GetString("Update Date", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Email Notification Preferences.
        '''</summary>
        Public Shared ReadOnly Property Update_Email_Notification_Preferences() As String
            Get
                Return ResourceManager.GetString("Update Email Notification Preferences", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update existing records:.
        '''</summary>
        Public Shared ReadOnly Property Update_existing_records_() As String
            Get
                Return ResourceManager.GetString("Update existing records:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Expense Entry Approvals.
        '''</summary>
        Public Shared ReadOnly Property Update_Expense_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Update Expense Entry Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update_text.
        '''</summary>
        Public Shared ReadOnly Property Update_text() As String
            Get
                Return ResourceManager.GetString("Update_text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Time Entry and Expense Entry Records As Billed.
        '''</summary>
        Public Shared ReadOnly Property Update_Time_Entry_and_Expense_Entry_Records_As_Billed() As String
            Get
                Return ResourceManager.GetString("Update Time Entry and Expense Entry Records As Billed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Time Entry Approvals.
        '''</summary>
        Public Shared ReadOnly Property Update_Time_Entry_Approvals() As String
            Get
                Return ResourceManager.GetString("Update Time Entry Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Time Entry Records As Billed.
        '''</summary>
        Public Shared ReadOnly Property Update_Time_Entry_Records_As_Billed() As String
            Get
                Return ResourceManager.GetString("Update Time Entry Records As Billed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Time Off.
        '''</summary>
        Public Shared ReadOnly Property Update_Time_Off() As String
            Get
                Return ResourceManager.GetString("Update Time Off", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Update Time Off Approvals.
        '''</summary>
        Public Shared ReadOnly Property Update_Time_Off_Approvals() As String
            Get
                Return ResourceManager.GetString("Update Time Off Approvals", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Updated By.
        '''</summary>
        Public Shared ReadOnly Property Updated_By() As String
            Get
                Return ResourceManager.GetString("Updated By", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Updated Date.
        '''</summary>
        Public Shared ReadOnly Property Updated_Date() As String
            Get
                Return ResourceManager.GetString("Updated Date", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Upload Company Own Logo.
        '''</summary>
        Public Shared ReadOnly Property Upload_Company_Own_Logo() As String
            Get
                Return ResourceManager.GetString("Upload Company Own Logo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Upload File.
        '''</summary>
        Public Shared ReadOnly Property Upload_File() As String
            Get
                Return ResourceManager.GetString("Upload File", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Upload Own Company Logo.
        '''</summary>
        Public Shared ReadOnly Property Upload_Own_Company_Logo() As String
            Get
                Return ResourceManager.GetString("Upload Own Company Logo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Upload Report Icon:.
        '''</summary>
        Public Shared ReadOnly Property Upload_Report_Icon_() As String
            Get
                Return ResourceManager.GetString("Upload Report Icon:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Upload_text.
        '''</summary>
        Public Shared ReadOnly Property Upload_text() As String
            Get
                Return ResourceManager.GetString("Upload_text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Urgent.
        '''</summary>
        Public Shared ReadOnly Property Urgent() As String
            Get
                Return ResourceManager.GetString("Urgent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Url.
        '''</summary>
        Public Shared ReadOnly Property Url() As String
            Get
                Return ResourceManager.GetString("Url", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use Electronic Signature:.
        '''</summary>
        Public Shared ReadOnly Property Use_Electronic_Signature_() As String
            Get
                Return ResourceManager.GetString("Use Electronic Signature:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use Employee Own Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Use_Employee_Own_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Use Employee Own Billing Rate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use Project Employee Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Use_Project_Employee_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Use Project Employee Billing Rate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use Project Roles Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Use_Project_Roles_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Use Project Roles Billing Rate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use Project Task Billing Rate.
        '''</summary>
        Public Shared ReadOnly Property Use_Project_Task_Billing_Rate() As String
            Get
                Return ResourceManager.GetString("Use Project Task Billing Rate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User.
        '''</summary>
        Public Shared ReadOnly Property User() As String
            Get
                Return ResourceManager.GetString("User", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User Defined Name.
        '''</summary>
        Public Shared ReadOnly Property User_Defined_Name() As String
            Get
                Return ResourceManager.GetString("User Defined Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User Interface Language.
        '''</summary>
        Public Shared ReadOnly Property User_Interface_Language() As String
            Get
                Return ResourceManager.GetString("User Interface Language", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User Interface Language:.
        '''</summary>
        Public Shared ReadOnly Property User_Interface_Language_() As String
            Get
                Return ResourceManager.GetString("User Interface Language:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User Name.
        '''</summary>
        Public Shared ReadOnly Property User_Name() As String
            Get
                Return ResourceManager.GetString("User Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User Name:.
        '''</summary>
        Public Shared ReadOnly Property User_Name_() As String
            Get
                Return ResourceManager.GetString("User Name:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to User Pages.
        '''</summary>
        Public Shared ReadOnly Property User_Pages() As String
            Get
                Return ResourceManager.GetString("User Pages", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Username:.
        '''</summary>
        Public Shared ReadOnly Property Username_() As String
            Get
                Return ResourceManager.GetString("Username:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Username is required..
        '''</summary>
        Public Shared ReadOnly Property Username_is_required_() As String
            Get
                Return ResourceManager.GetString("Username is required.", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Users.
        '''</summary>
        Public Shared ReadOnly Property Users() As String
            Get
                Return ResourceManager.GetString("Users", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Users Reports.
        '''</summary>
        Public Shared ReadOnly Property Users_Reports() As String
            Get
                Return ResourceManager.GetString("Users Reports", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to V 2.93.
        '''</summary>
        Public Shared ReadOnly Property V_2_93() As String
            Get
                Return ResourceManager.GetString("V 2.93", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Vacation.
        '''</summary>
        Public Shared ReadOnly Property Vacation() As String
            Get
                Return ResourceManager.GetString("Vacation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Value 1 Base Currency Unit X New Currency Units.
        '''</summary>
        Public Shared ReadOnly Property Value_1_Base_Currency_Unit_X_New_Currency_Units() As String
            Get
                Return ResourceManager.GetString("Value 1 Base Currency Unit X New Currency Units", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VAT.
        '''</summary>
        Public Shared ReadOnly Property VAT() As String
            Get
                Return ResourceManager.GetString("VAT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VAT:.
        '''</summary>
        Public Shared ReadOnly Property VAT_() As String
            Get
                Return ResourceManager.GetString("VAT:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Verify.
        '''</summary>
        Public Shared ReadOnly Property Verify() As String
            Get
                Return ResourceManager.GetString("Verify", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Verify:.
        '''</summary>
        Public Shared ReadOnly Property Verify_() As String
            Get
                Return ResourceManager.GetString("Verify:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Verify Password.
        '''</summary>
        Public Shared ReadOnly Property Verify_Password() As String
            Get
                Return ResourceManager.GetString("Verify Password", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Verify Password:.
        '''</summary>
        Public Shared ReadOnly Property Verify_Password_() As String
            Get
                Return ResourceManager.GetString("Verify Password:", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Visa.
        '''</summary>
        Public Shared ReadOnly Property Visa() As String
            Get
                Return ResourceManager.GetString("Visa", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Web based fully hosted solution (ASP Based).
        '''</summary>
        Public Shared ReadOnly Property Web_based_fully_hosted_solution__ASP_Based_() As String
            Get
                Return ResourceManager.GetString("Web based fully hosted solution (ASP Based)", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
