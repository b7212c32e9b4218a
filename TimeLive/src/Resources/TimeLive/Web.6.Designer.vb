Option Strict On
Option Explicit On

Imports System

Namespace Resources.TimeLive
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Class Web
        
        Public Shared ReadOnly Property Website() As String
            Get
                Return ResourceManager.GetString("Website", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Website_() As String
            Get
                Return ResourceManager.GetString("Website:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Wed() As String
            Get
                Return ResourceManager.GetString("Wed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Wednesday() As String
            Get
                Return ResourceManager.GetString("Wednesday", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_No() As String
            Get
                Return ResourceManager.GetString("Week No", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_No_() As String
            Get
                Return ResourceManager.GetString("Week No.", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_Start_Day() As String
            Get
                Return ResourceManager.GetString("Week Start Day", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_Start_Day_() As String
            Get
                Return ResourceManager.GetString("Week Start Day:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_Start_Day_GridView() As String
            Get
                Return ResourceManager.GetString("Week Start Day_GridView", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_TimeSheet_Summary() As String
            Get
                Return ResourceManager.GetString("Week TimeSheet Summary", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Week_View() As String
            Get
                Return ResourceManager.GetString("Week View", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Weekly_Timesheet() As String
            Get
                Return ResourceManager.GetString("Weekly Timesheet", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Welfair() As String
            Get
                Return ResourceManager.GetString("Welfair", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Windows_Based() As String
            Get
                Return ResourceManager.GetString("Windows Based", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Windows_based_installable_on_server_and_local_system() As String
            Get
                Return ResourceManager.GetString("Windows based installable on server and local system", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type() As String
            Get
                Return ResourceManager.GetString("Work Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type_() As String
            Get
                Return ResourceManager.GetString("Work Type:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type_Code() As String
            Get
                Return ResourceManager.GetString("Work Type Code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type_Code_() As String
            Get
                Return ResourceManager.GetString("Work Type Code:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type_Information() As String
            Get
                Return ResourceManager.GetString("Work Type Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type_List() As String
            Get
                Return ResourceManager.GetString("Work Type List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Type_List_() As String
            Get
                Return ResourceManager.GetString("Work Type List:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Work_Types() As String
            Get
                Return ResourceManager.GetString("Work Types", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Day() As String
            Get
                Return ResourceManager.GetString("Working Day", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Day_Type() As String
            Get
                Return ResourceManager.GetString("Working Day Type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Day_Type_() As String
            Get
                Return ResourceManager.GetString("Working Day Type:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Day_Type_Information() As String
            Get
                Return ResourceManager.GetString("Working Day Type Information", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Day_Type_List() As String
            Get
                Return ResourceManager.GetString("Working Day Type List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Days() As String
            Get
                Return ResourceManager.GetString("Working Days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Days_() As String
            Get
                Return ResourceManager.GetString("Working Days:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Working_Days_List() As String
            Get
                Return ResourceManager.GetString("Working Days List", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property WorkingDay() As String
            Get
                Return ResourceManager.GetString("WorkingDay", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Year() As String
            Get
                Return ResourceManager.GetString("Year", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property You_can_log_in_in_TimeLive_using_your_administrator_email_address_and_password_which_you_entered_in_registration_form_() As String
            Get
                Return ResourceManager.GetString("You can log-in in TimeLive using your administrator email address and password which you enter" & _
                        "ed in registration form.", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property You_may_have_to_check_your_JUNK_E_MAIL_folder__If_you_do_not_receive_further_instructions_please_contact_support_using_the_following_toll_free_numbers_() As String
            Get
                Return ResourceManager.GetString("You may have to check your JUNK E-MAIL folder. If you do not receive further instructions plea" & _
                        "se contact support using the following toll free numbers:", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Your_password_and_instructions_have_been_e_mailed_to() As String
            Get
                Return ResourceManager.GetString("Your password and instructions have been e-mailed to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Your_password_has_been_reset() As String
            Get
                Return ResourceManager.GetString("Your password has been reset", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Your_password_has_been_reset__and_mailed_to_you_on_your_email_address__You_will_need_to_enter_this_password_to_login_into_www_dratera_com() As String
            Get
                Return ResourceManager.GetString("Your password has been reset, and mailed to you on your email address. You will need to enter th"& _ 
                        "is password to login into www.dratera.com", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Your_password_has_been_reset__and_mailed_to_you_on_your_email_address__You_will_need_to_enter_this_password_to_login_into_www_dratera_com_() As String
            Get
                Return ResourceManager.GetString("Your password has been reset, and mailed to you on your email address. You will need to enter th"& _ 
                        "is password to login into www.dratera.com.", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Your_Web_TimeSheet_Account_is_Ready() As String
            Get
                Return ResourceManager.GetString("Your Web TimeSheet Account is Ready", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Zip_Code() As String
            Get
                Return ResourceManager.GetString("Zip Code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Zipcode() As String
            Get
                Return ResourceManager.GetString("Zipcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ZipCode_() As String
            Get
                Return ResourceManager.GetString("ZipCode:", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
