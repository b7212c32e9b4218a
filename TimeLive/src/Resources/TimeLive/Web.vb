' Exposes localized text as read-only Shared properties of the partial class Web, one property per
' resource key, so callers read a member such as Task_Name instead of passing key strings around.
' Each getter passes one fixed key literal and the class's resourceCulture value to
' ResourceManager.GetString and returns the result unchanged, with no caching, default text or
' fallback of its own, so what a missing entry yields is whatever GetString does. Every read
' performs a fresh lookup, and resourceCulture is a single value reached from Shared code, so
' setting it changes what every later read returns for all callers; it has to be set before the
' reads it should affect. Property names follow the keys, with each character that cannot appear
' in an identifier turned into an underscore. Option Strict Off allows implicit narrowing
' conversions and late binding throughout this file.
Option Strict Off

Namespace Resources.TimeLive
Partial Public Class Web

    ''' <summary>
    ''' The key "Project Type Information:" carries its trailing colon, which becomes the final
    ''' underscore of the name; the same words without the colon would be a separate entry needing
    ''' its own property.
    ''' </summary>
    Public Shared ReadOnly Property Project_Type_Information_() As String
        Get
            Return ResourceManager.GetString("Project Type Information:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Spaces in the key map one-to-one to underscores, so "Project Type List" becomes
    ''' Project_Type_List; renaming the property does not change which entry is read, only editing
    ''' the literal does.
    ''' </summary>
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

    ''' <summary>
    ''' "Projects" and "Projects:" (read by Projects_) are two independent entries, and the getter
    ''' never appends or trims a colon, so pick the member whose key has the form wanted.
    ''' </summary>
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

    ''' <summary>
    ''' Visual Basic names ignore case, so a property called PROJECTS would collide with Projects;
    ''' the key itself is "PROJECTS1", so name and key stay identical and this reads its own entry.
    ''' </summary>
    Public Shared ReadOnly Property PROJECTS1() As String
        Get
            Return ResourceManager.GetString("PROJECTS1", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "ProjectType" has no space, so it is a different key from "Project Types" read by
    ''' Project_Types, and the two can hold unrelated text.
    ''' </summary>
    Public Shared ReadOnly Property ProjectType() As String
        Get
            Return ResourceManager.GetString("ProjectType", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The whole phrase is one key; GetString receives it exactly as written, spaces included.
    ''' </summary>
    Public Shared ReadOnly Property Provide_Your_Information() As String
        Get
            Return ResourceManager.GetString("Provide Your Information", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is the literal "PST" as shown; PST_ below reads the separate "PST:" entry.
    ''' </summary>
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

    ''' <summary>
    ''' Four keys share this stem: "Quantity", "Quantity:", "Quantity Caption" and "Quantity
    ''' Caption:"; a trailing underscore in the property name always marks the colon form, e.g.
    ''' Quantity_Caption_ reads "Quantity Caption:".
    ''' </summary>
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

    ''' <summary>
    ''' Quantity_Caption_ differs from Quantity_Caption only by that trailing underscore, so a
    ''' one-character slip in a caller silently reads the other entry rather than failing to
    ''' compile.
    ''' </summary>
    Public Shared ReadOnly Property Quantity_Caption_() As String
        Get
            Return ResourceManager.GetString("Quantity Caption:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key holds a space and a pair of parentheses; each of those three characters becomes an
    ''' underscore, which is why two underscores stand before IIF and one after it.
    ''' </summary>
    Public Shared ReadOnly Property Quickbooks__IIF_() As String
        Get
            Return ResourceManager.GetString("Quickbooks (IIF)", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Rate reads "Rate" and Rate_ reads "Rate:"; both go through the same resourceCulture, so they
    ''' always come from the same culture at a given moment.
    ''' </summary>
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

    ''' <summary>
    ''' "Reimburse", "Reimburse:" and "Reimbursement" are three distinct keys; the getter does no
    ''' stemming or partial matching.
    ''' </summary>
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

    ''' <summary>
    ''' The colon at the end of "Reimbursement Currency:" becomes the single trailing underscore;
    ''' there is no colon-free twin for this key in this class.
    ''' </summary>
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

    ''' <summary>
    ''' Rejected and Rejected_ follow the usual pair pattern: plain word and word with colon, each
    ''' its own entry.
    ''' </summary>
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

    ''' <summary>
    ''' "Rejected By :" has a space before the colon, and each of the two characters becomes an
    ''' underscore, giving two trailing underscores; compare Submitted_By_, whose key "Submitted
    ''' By:" has no space and ends in one.
    ''' </summary>
    Public Shared ReadOnly Property Rejected_By__() As String
        Get
            Return ResourceManager.GetString("Rejected By :", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Long multi-word keys map the same way as short ones, one underscore per space, so the name
    ''' can be turned back into the key by swapping underscores for spaces when no punctuation is
    ''' involved.
    ''' </summary>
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

    ''' <summary>
    ''' Rejected_Hours, Rejected_Date and Rejected_On all read separate entries even though they
    ''' share the prefix.
    ''' </summary>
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

    ''' <summary>
    ''' "Rejected On :" keeps the space before its colon, hence the double underscore; unlike the
    ''' Submitted group, this class has no "Rejected On:" form, so Rejected_On_ does not exist.
    ''' </summary>
    Public Shared ReadOnly Property Rejected_On__() As String
        Get
            Return ResourceManager.GetString("Rejected On :", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each "Report ...:" key ends in a colon and so each name ends in one underscore, e.g. "Report
    ''' By:" becomes Report_By_.
    ''' </summary>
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

    ''' <summary>
    ''' Visual Basic ignores case in names, so this property and Report_Datasource_ could not differ
    ''' by the capital S alone; the trailing underscore separates the names, while the keys differ
    ''' both in that S and in the colon.
    ''' </summary>
    Public Shared ReadOnly Property Report_DataSource() As String
        Get
            Return ResourceManager.GetString("Report DataSource", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The literal spells "Datasource" with a lower-case s; the key string must match the entry
    ''' exactly as stored, so it cannot be normalized to match Report_DataSource.
    ''' </summary>
    Public Shared ReadOnly Property Report_Datasource_() As String
        Get
            Return ResourceManager.GetString("Report Datasource:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Report Definition" and "Report Definition Information" are separate entries; a lookup never
    ''' falls back from the longer key to the shorter one.
    ''' </summary>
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

    ''' <summary>
    ''' The key contains a comma followed by a space, and both become underscores, giving
    ''' "leave__casual"; the final period becomes the last underscore.
    ''' </summary>
    Public Shared ReadOnly Property Report_for_generating_summary_of_employee_leaves_like_sick_leave__casual_leave_etc_in_specified_range_() As String
        Get
            ' The two literals are joined with & into one key before the call; the split falls
            ' inside "specified", so "spe" & "cified" yields the whole word and no space may be
            ' added at the break.
            Return ResourceManager.GetString("Report for generating summary of employee leaves like sick leave, casual leave etc in spe" & _
                    "cified range.", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This twin key has no comma after "sick leave", so its name has a single underscore there; it
    ''' is a different entry from the one read by the property with "leave__casual".
    ''' </summary>
    Public Shared ReadOnly Property Report_for_generating_summary_of_employee_leaves_like_sick_leave_casual_leave_etc_in_specified_range_() As String
        Get
            ' Here the split is "speci" & "fied range."; as with every continued key, the joined
            ' text alone is what GetString sees.
            Return ResourceManager.GetString("Report for generating summary of employee leaves like sick leave casual leave etc in speci" & _
                    "fied range.", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Report_Header_() As String
        Get
            Return ResourceManager.GetString("Report Header:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The colon in "Report Id:" turns into the trailing underscore; the name carries no hint of
    ''' type, it is text like every other property here.
    ''' </summary>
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

    ''' <summary>
    ''' Report_Name and Report_Name_ are the plain and colon forms of one phrase, stored as two
    ''' entries.
    ''' </summary>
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

    ''' <summary>
    ''' As with PROJECTS1, the 1 is part of the key itself, so the name and the key stay identical
    ''' character for character.
    ''' </summary>
    Public Shared ReadOnly Property REPORTS1() As String
        Get
            Return ResourceManager.GetString("REPORTS1", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Request Required" is read as one key; nothing here checks or interprets the returned text.
    ''' </summary>
    Public Shared ReadOnly Property Request_Required() As String
        Get
            Return ResourceManager.GetString("Request Required", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Reset at" keeps its lower-case "at" in both key and name; key case must match the stored
    ''' entry.
    ''' </summary>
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

    Public Shared ReadOnly Property Reset_Policy() As String
        Get
            Return ResourceManager.GetString("Reset Policy", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Reset_To_Zero only supplies text; no value is reset by reading it.
    ''' </summary>
    Public Shared ReadOnly Property Reset_To_Zero() As String
        Get
            Return ResourceManager.GetString("Reset To Zero", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A single-word key maps to a name identical to it.
    ''' </summary>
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

    ''' <summary>
    ''' Role reads "Role" and Role_ reads "Role:", following the trailing-underscore rule for
    ''' colons.
    ''' </summary>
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

    ''' <summary>
    ''' "Role Wise Billing Rate" becomes Role_Wise_Billing_Rate, one underscore per space.
    ''' </summary>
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

    ''' <summary>
    ''' Root_Level reads "Root Level"; like all getters here it takes no arguments, so the only
    ''' input besides the key is resourceCulture.
    ''' </summary>
    Public Shared ReadOnly Property Root_Level() As String
        Get
            Return ResourceManager.GetString("Root Level", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Sat" and "Saturday" are distinct keys, so a culture may give each its own text
    ''' independently.
    ''' </summary>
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

    ''' <summary>
    ''' This key already contains an underscore, so the name equals the key exactly; its spelling
    ''' must match the stored entry letter for letter, since a lookup by a different spelling reads
    ''' a different entry.
    ''' </summary>
    Public Shared ReadOnly Property Save_cofirmation() As String
        Get
            Return ResourceManager.GetString("Save_cofirmation", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Underscore-joined keys such as "Save_Confirmation_DayView" need no mapping, so name and key
    ''' are the same string.
    ''' </summary>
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

    ''' <summary>
    ''' Save_text, Selected_text, Show_text and Submit_text all use underscore-joined keys ending in
    ''' "_text", read the same way as the others.
    ''' </summary>
    Public Shared ReadOnly Property Save_text() As String
        Get
            Return ResourceManager.GetString("Save_text", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Scheduled Email Send Time" and "Scheduled Email Sent Time" differ by one letter and are two
    ''' entries; the names differ the same way.
    ''' </summary>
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

    ''' <summary>
    ''' Search, Search_Parameter and Search_Parameters are three keys; singular and plural are not
    ''' merged.
    ''' </summary>
    Public Shared ReadOnly Property Search() As String
        Get
            Return ResourceManager.GetString("Search", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The colon in "Search Employees:" becomes the final underscore.
    ''' </summary>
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

    ''' <summary>
    ''' Select is a Visual Basic keyword, so the name is written in square brackets to serve as an
    ''' identifier; callers write Web.Select, and the key is plain "Select".
    ''' </summary>
    Public Shared ReadOnly Property [Select]() As String
        Get
            Return ResourceManager.GetString("Select", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Every "Select ...:" key ends in a colon, so each such name ends in one underscore, e.g.
    ''' Select_Project_ reads "Select Project:".
    ''' </summary>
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

    ''' <summary>
    ''' Select_Employee and Select_Employee_ are the colon-free and colon forms, stored separately.
    ''' </summary>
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

    ''' <summary>
    ''' "Selected" and "Selected_text" are independent entries; the suffix is part of the key, not a
    ''' variant chosen at run time.
    ''' </summary>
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

    Public Shared ReadOnly Property Selection() As String
        Get
            Return ResourceManager.GetString("Selection", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Session_Time_Out reads text only and holds no timeout value.
    ''' </summary>
    Public Shared ReadOnly Property Session_Time_Out() As String
        Get
            Return ResourceManager.GetString("Session Time Out", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each "Sheet ..." key names one state or field, and each is looked up separately per read.
    ''' </summary>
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

    ''' <summary>
    ''' "Sheet InApproval" keeps InApproval as one word, so the name has no underscore inside it.
    ''' </summary>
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

    ''' <summary>
    ''' The colon ending "Show Additional Task Information Type:" becomes the trailing underscore.
    ''' </summary>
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

    ''' <summary>
    ''' The slash in "Show Clock Start/End" turns into an underscore, so the name cannot be turned
    ''' back into the key by replacing underscores with spaces alone.
    ''' </summary>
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

    ''' <summary>
    ''' The key spells "TimeSheet" with a capital S while the neighbouring "Show Cost Center In
    ''' Timesheet By:" uses a lower-case s; each literal must match its own entry, and VB would
    ''' treat the two spellings as the same name.
    ''' </summary>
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

    ''' <summary>
    ''' This and Show_Description_In_Period_View_ differ only by the colon in the key and the
    ''' trailing underscore in the name.
    ''' </summary>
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

    Public Shared ReadOnly Property Show_Entry_Date_In_Invoice_Report_() As String
        Get
            Return ResourceManager.GetString("Show Entry Date In Invoice Report:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Show Project For Time Off" and "Show Project For TimeOff:" differ both in spacing and in
    ''' the colon, so they are separate entries.
    ''' </summary>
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

    ''' <summary>
    ''' "ShowAll" is one word inside the key, so only the spaces around it become underscores.
    ''' </summary>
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

    ''' <summary>
    ''' As with the project pair, "Show Time Off In Timesheet" and "Show TimeOff In Timesheet:" are
    ''' distinct keys.
    ''' </summary>
    Public Shared ReadOnly Property Show_Time_Off_In_Timesheet() As String
        Get
            Return ResourceManager.GetString("Show Time Off In Timesheet", resourceCulture)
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

    ''' <summary>
    ''' ShowData reads the key "ShowData", which has no space, while Show_Data reads "Show Data".
    ''' </summary>
    Public Shared ReadOnly Property ShowData() As String
        Get
            Return ResourceManager.GetString("ShowData", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Sick Leave" is its own entry; nothing links it to the leave-report keys.
    ''' </summary>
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

    ''' <summary>
    ''' This long key has no punctuation, so every underscore in the name stands for exactly one
    ''' space.
    ''' </summary>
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

    ''' <summary>
    ''' Sort_Order and Sort_Order_ are the plain and colon forms; Sort_Timesheet_By_ is a third,
    ''' unrelated key.
    ''' </summary>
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

    ''' <summary>
    ''' The "Specific ..." keys share prefixes but none is derived from another; each read passes
    ''' its full literal.
    ''' </summary>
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

    ''' <summary>
    ''' The key is the literal "ST" as written.
    ''' </summary>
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

    ''' <summary>
    ''' "Standard and Formats" and "Standards and Formats" differ by one letter and are two entries;
    ''' the names differ the same way.
    ''' </summary>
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

    ''' <summary>
    ''' Start_Date reads "Start Date" and Start_Date_ reads "Start Date:".
    ''' </summary>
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

    ''' <summary>
    ''' "Start/End Time Format:" has a slash and a colon, each mapped to an underscore, so the name
    ''' has one between Start and End and one at the end.
    ''' </summary>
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

    ''' <summary>
    ''' "StartDate" has no space and is a different key from "Start Date"; StartTime and Start_Time
    ''' split the same way.
    ''' </summary>
    Public Shared ReadOnly Property StartDate() As String
        Get
            Return ResourceManager.GetString("StartDate", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Started" is a single-word key unrelated to the Start Date and Start Time entries.
    ''' </summary>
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

    ''' <summary>
    ''' " / " is three characters, space, slash, space, and each becomes an underscore, giving the
    ''' triple underscore in State___Province.
    ''' </summary>
    Public Shared ReadOnly Property State___Province() As String
        Get
            Return ResourceManager.GetString("State / Province", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Adding the colon to "State / Province:" adds one more trailing underscore to the same
    ''' triple-underscore stem.
    ''' </summary>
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

    ''' <summary>
    ''' State_Sales_Tax and State_Sales_Tax_ are the plain and colon forms of one phrase.
    ''' </summary>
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

    ''' <summary>
    ''' Status_ reads "Status:" with no space before the colon.
    ''' </summary>
    Public Shared ReadOnly Property Status_() As String
        Get
            Return ResourceManager.GetString("Status:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Status__ reads "Status :", where the space and the colon each give an underscore; so Status_
    ''' and Status__ are different entries despite nearly equal names.
    ''' </summary>
    Public Shared ReadOnly Property Status__() As String
        Get
            Return ResourceManager.GetString("Status :", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Status : Approved" yields three underscores for space, colon, space; the Rejected and
    ''' Submitted variants follow the same shape.
    ''' </summary>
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

    ''' <summary>
    ''' "Status Types" is distinct from "Status Type" and "Status Type:".
    ''' </summary>
    Public Shared ReadOnly Property Status_Types() As String
        Get
            Return ResourceManager.GetString("Status Types", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key "strmsg" is all lower case; since VB ignores case in names, no other member of this
    ''' class can be named StrMsg.
    ''' </summary>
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

    ''' <summary>
    ''' Sub_Total_ reads "Sub Total:", the colon form of Sub_Total.
    ''' </summary>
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

    ''' <summary>
    ''' The key contains a lower-case "for", matched as written.
    ''' </summary>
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

    ''' <summary>
    ''' "Submitted By:" gives one trailing underscore, while Submitted_By__ reads "Submitted By :"
    ''' with a space before the colon; they are separate entries.
    ''' </summary>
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

    ''' <summary>
    ''' The Submitted group has both "Submitted On:" and "Submitted On :", read by Submitted_On_ and
    ''' Submitted_On__, plus the plain "Submitted On".
    ''' </summary>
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

    Public Shared ReadOnly Property Sum() As String
        Get
            Return ResourceManager.GetString("Sum", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Summarized_ reads "Summarized:", colon mapped to the trailing underscore.
    ''' </summary>
    Public Shared ReadOnly Property Summarized_() As String
        Get
            Return ResourceManager.GetString("Summarized:", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The period and following space after "status" become two underscores, and the final period
    ''' the last underscore.
    ''' </summary>
    Public Shared ReadOnly Property Summary_of_all_project_tasks_status__Usefull_for_project_manager_to_get_a_high_level_view_of_whole_project_status_() As String
        Get
            ' The split falls after "view " with the space inside the first literal, so the joined
            ' key reads "view of"; moving the space across the break would leave the text the
            ' same, while dropping it would change the key.
            Return ResourceManager.GetString("Summary of all project tasks status. Usefull for project manager to get a high level view " & _
                    "of whole project status.", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This key has no punctuation except the final period, so only that period adds an extra
    ''' underscore at the end.
    ''' </summary>
    Public Shared ReadOnly Property Summary_of_employee_attendance_helpful_for_user_and_administrator_to_generate_summary_of_employee_attendance_for_payroll_purpose_() As String
        Get
            ' The split is "em" & "ployee", rejoined into "employee" before the call.
            Return ResourceManager.GetString("Summary of employee attendance helpful for user and administrator to generate summary of em" & _
                    "ployee attendance for payroll purpose.", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Commas after "project" and "client" each add an underscore next to the space, giving
    ''' "project__client__employee"; the period after the first "project" adds one too.
    ''' </summary>
    Public Shared ReadOnly Property Summary_of_Expenses_occurred_on_project__Can_be_generated_based_on_project__client__employee_and_data_range_() As String
        Get
            ' The split is "employe" & "e", so the joined key reads "employee and data range.".
            Return ResourceManager.GetString("Summary of Expenses occurred on project. Can be generated based on project, client, employe" & _
                    "e and data range.", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This twin key has no commas in the list, so its name has single underscores between project,
    ''' client and employee and reads a separate entry.
    ''' </summary>
    Public Shared ReadOnly Property Summary_of_Expenses_occurred_on_project__Can_be_generated_based_on_project_client_employee_and_data_range_() As String
        Get
            ' Here the space stays at the end of the first literal, "employee " & "and", keeping
            ' the joined key's words apart.
            Return ResourceManager.GetString("Summary of Expenses occurred on project. Can be generated based on project client employee " & _
                    "and data range.", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The final period in "Summary of Invoice Report." becomes the trailing underscore.
    ''' </summary>
    Public Shared ReadOnly Property Summary_of_Invoice_Report_() As String
        Get
            Return ResourceManager.GetString("Summary of Invoice Report.", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "Sun" and "Sunday" are separate entries, like "Sat" and "Saturday".
    ''' </summary>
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

    ''' <summary>
    ''' "Switzerland, Franc" holds a comma and a space, which give the double underscore in the
    ''' name.
    ''' </summary>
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

    ''' <summary>
    ''' "SystemEMailNotification" and "SystemSecurityCategory" are single-token keys, so names and
    ''' keys match exactly.
    ''' </summary>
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

    ''' <summary>
    ''' " / " again becomes three underscores, giving Task___Project.
    ''' </summary>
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

    ''' <summary>
    ''' Three near-identical keys follow: "Task Billing By Project/Clients Report", "Task Billing By
    ''' Projects/Clients" and "Task Billing By Projects/Clients Report"; the slash becomes an
    ''' underscore in each, and the singular or plural Project is what separates the first from the
    ''' third.
    ''' </summary>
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

    ''' <summary>
    ''' "Task Estimated Cost (BaseCurrency)" maps the space and the opening parenthesis to two
    ''' underscores and the closing parenthesis to one.
    ''' </summary>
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

    ''' <summary>
    ''' Task_Id_ reads "Task Id:", the colon mapped to the trailing underscore.
    ''' </summary>
    Public Shared ReadOnly Property Task_Id_() As String
        Get
            Return ResourceManager.GetString("Task Id:", resourceCulture)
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

    ''' <summary>
    ''' "Task Status Summary Report" and "Task Summary Report" are distinct keys.
    ''' </summary>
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

    ''' <summary>
    ''' "TaskBillingByProjectsClientsReport" has no separators at all and is a fourth key,
    ''' independent of the three spaced Task Billing entries.
    ''' </summary>
    Public Shared ReadOnly Property TaskBillingByProjectsClientsReport() As String
        Get
            Return ResourceManager.GetString("TaskBillingByProjectsClientsReport", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Tasks() As String
        Get
            Return ResourceManager.GetString("Tasks", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key "TASKS1" carries the 1, so this name cannot collide with Tasks even though VB
    ''' ignores case.
    ''' </summary>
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

    ''' <summary>
    ''' Tax__BaseCurrency_ follows the same parenthesis mapping as the task cost key: "Tax
    ''' (BaseCurrency)".
    ''' </summary>
    Public Shared ReadOnly Property Tax__BaseCurrency_() As String
        Get
            Return ResourceManager.GetString("Tax (BaseCurrency)", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A digit may follow an underscore in a VB name, so "Tax 1" maps directly to Tax_1.
    ''' </summary>
    Public Shared ReadOnly Property Tax_1() As String
        Get
            Return ResourceManager.GetString("Tax 1", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Tax_1_ reads "Tax 1:"; the trailing underscore again stands for the colon.
    ''' </summary>
    Public Shared ReadOnly Property Tax_1_() As String
        Get
            Return ResourceManager.GetString("Tax 1:", resourceCulture)
        End Get
    End Property

End Class
End Namespace
