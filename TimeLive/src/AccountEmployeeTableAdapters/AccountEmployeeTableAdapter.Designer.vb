Option Strict Off
Option Explicit On

Namespace AccountEmployeeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountEmployeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AccountEmployee"
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountDepartmentId", "AccountDepartmentId")
            tableMapping.ColumnMappings.Add("AccountRoleId", "AccountRoleId")
            tableMapping.ColumnMappings.Add("AddressLine1", "AddressLine1")
            tableMapping.ColumnMappings.Add("AddressLine2", "AddressLine2")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("Zip", "Zip")
            tableMapping.ColumnMappings.Add("CountryId", "CountryId")
            tableMapping.ColumnMappings.Add("HomePhoneNo", "HomePhoneNo")
            tableMapping.ColumnMappings.Add("WorkPhoneNo", "WorkPhoneNo")
            tableMapping.ColumnMappings.Add("MobilePhoneNo", "MobilePhoneNo")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("TerminationDate", "TerminationDate")
            tableMapping.ColumnMappings.Add("IsDeleted", "IsDeleted")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("DefaultProjectId", "DefaultProjectId")
            tableMapping.ColumnMappings.Add("Prefix", "Prefix")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("AccountLocationId", "AccountLocationId")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("BillingTypeId", "BillingTypeId")
            tableMapping.ColumnMappings.Add("FullName", "FullName")
            tableMapping.ColumnMappings.Add("TimeZoneId", "TimeZoneId")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("AllowedAccessFromIP", "AllowedAccessFromIP")
            tableMapping.ColumnMappings.Add("ExternalUserClientId", "ExternalUserClientId")
            tableMapping.ColumnMappings.Add("EmployeeTypeId", "EmployeeTypeId")
            tableMapping.ColumnMappings.Add("AccountBillingRateId", "AccountBillingRateId")
            tableMapping.ColumnMappings.Add("Username", "Username")
            tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
            tableMapping.ColumnMappings.Add("EmployeeManagerId", "EmployeeManagerId")
            tableMapping.ColumnMappings.Add("JobTitle", "JobTitle")
            tableMapping.ColumnMappings.Add("EmployeePayTypeId", "EmployeePayTypeId")
            tableMapping.ColumnMappings.Add("HiredDate", "HiredDate")
            tableMapping.ColumnMappings.Add("StatusId", "StatusId")
            tableMapping.ColumnMappings.Add("AccountWorkingDayTypeId", "AccountWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("LastScheduledEmailSentTime", "LastScheduledEmailSentTime")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicyId", "AccountTimeOffPolicyId")
            tableMapping.ColumnMappings.Add("TimeOffApprovalTypeId", "TimeOffApprovalTypeId")
            tableMapping.ColumnMappings.Add("LastTimeOffCalculationScheduledTime", "LastTimeOffCalculationScheduledTime")
            tableMapping.ColumnMappings.Add("InitialPolicy", "InitialPolicy")
            tableMapping.ColumnMappings.Add("AccountHolidayTypeId", "AccountHolidayTypeId")
            tableMapping.ColumnMappings.Add("IsEmailSend", "IsEmailSend")
            tableMapping.ColumnMappings.Add("IsForcePasswordChange", "IsForcePasswordChange")
            tableMapping.ColumnMappings.Add("PasswordChangedDate", "PasswordChangedDate")
            tableMapping.ColumnMappings.Add("PasswordVerificationCode", "PasswordVerificationCode")
            tableMapping.ColumnMappings.Add("CustomField15", "CustomField15")
            tableMapping.ColumnMappings.Add("CustomField14", "CustomField14")
            tableMapping.ColumnMappings.Add("CustomField13", "CustomField13")
            tableMapping.ColumnMappings.Add("CustomField12", "CustomField12")
            tableMapping.ColumnMappings.Add("CustomField11", "CustomField11")
            tableMapping.ColumnMappings.Add("CustomField10", "CustomField10")
            tableMapping.ColumnMappings.Add("CustomField9", "CustomField9")
            tableMapping.ColumnMappings.Add("CustomField8", "CustomField8")
            tableMapping.ColumnMappings.Add("CustomField7", "CustomField7")
            tableMapping.ColumnMappings.Add("CustomField6", "CustomField6")
            tableMapping.ColumnMappings.Add("CustomField5", "CustomField5")
            tableMapping.ColumnMappings.Add("CustomField4", "CustomField4")
            tableMapping.ColumnMappings.Add("CustomField3", "CustomField3")
            tableMapping.ColumnMappings.Add("CustomField2", "CustomField2")
            tableMapping.ColumnMappings.Add("CustomField1", "CustomField1")
            tableMapping.ColumnMappings.Add("UserInterfaceLanguage", "UserInterfaceLanguage")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountEmployee] WHERE (([AccountEmployeeId] = @Original_AccountEmp"& _ 
                "loyeeId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountEmployee] ([Password], [FirstName], [LastName], [MiddleName],"& _ 
                " [EMailAddress], [AccountId], [AccountDepartmentId], [AccountRoleId], [AddressLi"& _ 
                "ne1], [AddressLine2], [City], [Zip], [CountryId], [HomePhoneNo], [WorkPhoneNo], "& _ 
                "[MobilePhoneNo], [StartDate], [TerminationDate], [IsDeleted], [IsDisabled], [Def"& _ 
                "aultProjectId], [Prefix], [CreatedOn], [CreatedByEmployeeId], [ModifiedOn], [Mod"& _ 
                "ifiedByEmployeeId], [AccountLocationId], [Notes], [BillingTypeId], [TimeZoneId],"& _ 
                " [State], [AllowedAccessFromIP], [ExternalUserClientId], [EmployeeTypeId], [Acco"& _ 
                "untBillingRateId], [Username], [EmployeeCode], [EmployeeManagerId], [JobTitle], "& _ 
                "[EmployeePayTypeId], [HiredDate], [StatusId], [AccountWorkingDayTypeId], [LastSc"& _ 
                "heduledEmailSentTime], [AccountTimeOffPolicyId], [TimeOffApprovalTypeId], [LastT"& _ 
                "imeOffCalculationScheduledTime], [InitialPolicy], [AccountHolidayTypeId], [IsEma"& _ 
                "ilSend], [IsForcePasswordChange], [PasswordChangedDate], [PasswordVerificationCo"& _ 
                "de], [CustomField15], [CustomField14], [CustomField13], [CustomField12], [CustomF"& _ 
                "ield11], [CustomField10], [CustomField9], [CustomField8], [CustomField7], [Custom"& _ 
                "Field6], [CustomField5], [CustomField4], [CustomField3], [CustomField2], [Custom"& _ 
                "Field1], [UserInterfaceLanguage]) VALUES (@Password, @FirstName, @LastName, @Mid"& _ 
                "dleName, @EMailAddress, @AccountId, @AccountDepartmentId, @AccountRoleId, @Addre"& _ 
                "ssLine1, @AddressLine2, @City, @Zip, @CountryId, @HomePhoneNo, @WorkPhoneNo, @Mo"& _ 
                "bilePhoneNo, @StartDate, @TerminationDate, @IsDeleted, @IsDisabled, @DefaultProj"& _ 
                "ectId, @Prefix, @CreatedOn, @CreatedByEmployeeId, @ModifiedOn, @ModifiedByEmploye"& _ 
                "eId, @AccountLocationId, @Notes, @BillingTypeId, @TimeZoneId, @State, @AllowedAc"& _ 
                "cessFromIP, @ExternalUserClientId, @EmployeeTypeId, @AccountBillingRateId, @User"& _ 
                "name, @EmployeeCode, @EmployeeManagerId, @JobTitle, @EmployeePayTypeId, @HiredDa"& _ 
                "te, @StatusId, @AccountWorkingDayTypeId, @LastScheduledEmailSentTime, @AccountTi"& _ 
                "meOffPolicyId, @TimeOffApprovalTypeId, @LastTimeOffCalculationScheduledTime, @In"& _ 
                "itialPolicy, @AccountHolidayTypeId, @IsEmailSend, @IsForcePasswordChange, @Passw"& _ 
                "ordChangedDate, @PasswordVerificationCode, @CustomField15, @CustomField14, @Cust"& _ 
                "omField13, @CustomField12, @CustomField11, @CustomField10, @CustomField9, @Custom"& _ 
                "Field8, @CustomField7, @CustomField6, @CustomField5, @CustomField4, @CustomField3"& _ 
                ", @CustomField2, @CustomField1, @UserInterfaceLanguage)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MiddleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MiddleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountDepartmentId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountDepartmentId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountRoleId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountRoleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CountryId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CountryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkPhoneNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkPhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MobilePhoneNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MobilePhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminationDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminationDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDeleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDeleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountLocationId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountLocationId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notes", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeZoneId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeZoneId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowedAccessFromIP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowedAccessFromIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalUserClientId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalUserClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeTypeId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBillingRateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBillingRateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeManagerId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeManagerId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JobTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JobTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeePayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeePayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HiredDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HiredDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastScheduledEmailSentTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastScheduledEmailSentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeOffApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeOffApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastTimeOffCalculationScheduledTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastTimeOffCalculationScheduledTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialPolicy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialPolicy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountHolidayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountHolidayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsForcePasswordChange", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsForcePasswordChange", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordChangedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordChangedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordVerificationCode", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordVerificationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserInterfaceLanguage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountEmployee] SET [Password] = @Password, [FirstName] = @FirstName, ["& _ 
                "LastName] = @LastName, [MiddleName] = @MiddleName, [EMailAddress] = @EMailAddres"& _ 
                "s, [AccountId] = @AccountId, [AccountDepartmentId] = @AccountDepartmentId, [Accou"& _ 
                "ntRoleId] = @AccountRoleId, [AddressLine1] = @AddressLine1, [AddressLine2] = @Ad"& _ 
                "dressLine2, [City] = @City, [Zip] = @Zip, [CountryId] = @CountryId, [HomePhoneNo"& _ 
                "] = @HomePhoneNo, [WorkPhoneNo] = @WorkPhoneNo, [MobilePhoneNo] = @MobilePhoneNo,"& _ 
                " [StartDate] = @StartDate, [TerminationDate] = @TerminationDate, [IsDeleted] = @"& _ 
                "IsDeleted, [IsDisabled] = @IsDisabled, [DefaultProjectId] = @DefaultProjectId, [P"& _ 
                "refix] = @Prefix, [CreatedOn] = @CreatedOn, [CreatedByEmployeeId] = @CreatedByEm"& _ 
                "ployeeId, [ModifiedOn] = @ModifiedOn, [ModifiedByEmployeeId] = @ModifiedByEmploye"& _ 
                "eId, [AccountLocationId] = @AccountLocationId, [Notes] = @Notes, [BillingTypeId]"& _ 
                " = @BillingTypeId, [TimeZoneId] = @TimeZoneId, [State] = @State, [AllowedAccessFr"& _ 
                "omIP] = @AllowedAccessFromIP, [ExternalUserClientId] = @ExternalUserClientId, [Em"& _ 
                "ployeeTypeId] = @EmployeeTypeId, [AccountBillingRateId] = @AccountBillingRateId, "& _ 
                "[Username] = @Username, [EmployeeCode] = @EmployeeCode, [EmployeeManagerId] = @Em"& _ 
                "ployeeManagerId, [JobTitle] = @JobTitle, [EmployeePayTypeId] = @EmployeePayTypeId"& _ 
                ", [HiredDate] = @HiredDate, [StatusId] = @StatusId, [AccountWorkingDayTypeId] = @"& _ 
                "AccountWorkingDayTypeId, [LastScheduledEmailSentTime] = @LastScheduledEmailSentT"& _ 
                "ime, [AccountTimeOffPolicyId] = @AccountTimeOffPolicyId, [TimeOffApprovalTypeId]"& _ 
                " = @TimeOffApprovalTypeId, [LastTimeOffCalculationScheduledTime] = @LastTimeOffCa"& _ 
                "lculationScheduledTime, [InitialPolicy] = @InitialPolicy, [AccountHolidayTypeId] "& _ 
                "= @AccountHolidayTypeId, [IsEmailSend] = @IsEmailSend, [IsForcePasswordChange] = "& _ 
                "@IsForcePasswordChange, [PasswordChangedDate] = @PasswordChangedDate, [PasswordV"& _ 
                "erificationCode] = @PasswordVerificationCode, [CustomField15] = @CustomField15, "& _ 
                "[CustomField14] = @CustomField14, [CustomField13] = @CustomField13, [CustomField"& _ 
                "12] = @CustomField12, [CustomField11] = @CustomField11, [CustomField10] = @Custom"& _ 
                "Field10, [CustomField9] = @CustomField9, [CustomField8] = @CustomField8, [CustomF"& _ 
                "ield7] = @CustomField7, [CustomField6] = @CustomField6, [CustomField5] = @CustomF"& _ 
                "ield5, [CustomField4] = @CustomField4, [CustomField3] = @CustomField3, [CustomFie"& _ 
                "ld2] = @CustomField2, [CustomField1] = @CustomField1, [UserInterfaceLanguage] = @"& _ 
                "UserInterfaceLanguage WHERE (([AccountEmployeeId] = @Original_AccountEmployeeId)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MiddleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MiddleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountDepartmentId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountDepartmentId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountRoleId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountRoleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CountryId", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CountryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkPhoneNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkPhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MobilePhoneNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MobilePhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminationDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminationDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDeleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDeleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountLocationId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountLocationId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notes", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeZoneId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeZoneId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowedAccessFromIP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowedAccessFromIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalUserClientId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalUserClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeTypeId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBillingRateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBillingRateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeManagerId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeManagerId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JobTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JobTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeePayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeePayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HiredDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HiredDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastScheduledEmailSentTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastScheduledEmailSentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeOffApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeOffApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastTimeOffCalculationScheduledTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastTimeOffCalculationScheduledTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialPolicy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialPolicy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountHolidayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountHolidayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsForcePasswordChange", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsForcePasswordChange", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordChangedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordChangedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordVerificationCode", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordVerificationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserInterfaceLanguage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(31) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Password, FirstName, LastName, MiddleName, EMailAddress, AccountId, Ac"& _ 
                "countDepartmentId, AccountRoleId, AddressLine1, AddressLine2, City, Zip, Country"& _ 
                "Id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      HomePhoneNo, WorkPhoneNo, MobilePhoneNo,"& _ 
                " StartDate, TerminationDate, IsDeleted, IsDisabled, DefaultProjectId, AccountEmp"& _ 
                "loyeeId, Prefix, CreatedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedByEmployeeId, Modif"& _ 
                "iedOn, ModifiedByEmployeeId, AccountLocationId, Notes, BillingTypeId, FirstName "& _ 
                "+ ' ' + LastName AS FullName, TimeZoneId, State, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AllowedAccessFromI"& _ 
                "P, ExternalUserClientId, EmployeeTypeId, AccountBillingRateId, Username, Employe"& _ 
                "eCode, EmployeeManagerId, JobTitle, EmployeePayTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      HiredD"& _ 
                "ate, StatusId, AccountWorkingDayTypeId, LastScheduledEmailSentTime, AccountTimeO"& _ 
                "ffPolicyId, TimeOffApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastTimeOffCalculationSched"& _ 
                "uledTime, InitialPolicy, AccountHolidayTypeId, IsEmailSend, IsForcePasswordChange"& _ 
                ", PasswordChangedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PasswordVerificationCode, CustomField15"& _ 
                ", CustomField14, CustomField13, CustomField12, CustomField11, CustomField10, Cust"& _ 
                "omField9, CustomField8, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CustomField7, CustomField6, CustomField5, "& _ 
                "CustomField4, CustomField3, CustomField2, CustomField1, UserInterfaceLanguage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "        AccountEmployee"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (EMailAddress = @EMailAddress) AND (AccountEmployeeId <> @ExistingAcco"& _ 
                "untEmployeeId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExistingAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, CustomField1, CustomFie"& _ 
                "ld10, CustomField11, CustomField12, CustomField13, CustomField14, CustomField15,"& _ 
                " CustomField2, CustomField3, CustomField4, CustomField5, CustomField6, CustomFiel"& _ 
                "d7, CustomField8, CustomField9, DefaultProjectId, EMailAddress, EmployeeCode, Emp"& _ 
                "loyeeManagerId, EmployeePayTypeId, EmployeeTypeId, ExternalUserClientId, FirstNa"& _ 
                "me, FirstName + ' ' + LastName AS FullName, HiredDate, HomePhoneNo, InitialPolicy"& _ 
                ", IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordChange, JobTitle, LastName, "& _ 
                "LastScheduledEmailSentTime, LastTimeOffCalculationScheduledTime, MiddleName, Mobi"& _ 
                "lePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Password, PasswordChangedDat"& _ 
                "e, PasswordVerificationCode, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (AccountEmployeeId IN (SELECT TOP (@NumberOfUsersAllowed) AccountEmploy"& _ 
                "eeId FROM AccountEmployee AS AccountEmployee_1 WHERE (AccountId = @AccountId) AND"& _ 
                " (IsDeleted <> 1) AND (IsDisabled <> 1) ORDER BY AccountEmployeeId)) AND (Account"& _ 
                "EmployeeId = @AccountEmployeeId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumberOfUsersAllowed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (AccountId = @AccountId) AND (IsDisabled <> 1) AND (IsDeleted <> 1) AN"& _ 
                "D (AccountRoleId IN (SELECT AccountRoleId FROM AccountRole WHERE (MasterAccountR"& _ 
                "oleId = 1))) ORDER BY AccountEmployeeId"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (EMailAddress = @EMailAddress) AND (IsDeleted <> 1)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     AccountEmployee.AccountEmployeeId, AccountEmployee.Login, AccountEmp"& _ 
                "loyee.Password, AccountEmployee.Prefix, AccountEmployee.FirstName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             AccountEmployee.LastName, AccountEmployee.MiddleName, AccountEmpl"& _ 
                "oyee.EMailAddress, AccountEmployee.AccountId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountEmployee.Acco"& _ 
                "untDepartmentId, AccountEmployee.AccountRoleId, AccountEmployee.AddressLine1, Ac"& _ 
                "countEmployee.AddressLine2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountEmployee.State, AccountEmployee.City"& _ 
                ", AccountEmployee.Zip, AccountEmployee.CountryId, AccountEmployee.HomePhoneNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                AccountEmployee.WorkPhoneNo, AccountEmployee.MobilePhoneNo, Ac"& _ 
                "countEmployee.BillingRateCurrencyId,  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountEmployee.StartDate"& _ 
                ", AccountEmployee.TerminationDate, AccountEmployee.StatusId, AccountEmployee.IsDe"& _ 
                "leted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountEmployee.IsDisabled, AccountEmployee.DefaultProjectId, AccountEmployee"& _ 
                ".TimeZoneId, AccountEmployee.DefaultEmployee, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Account.AccountLogin, Account.Ac"& _ 
                "countName, AccountEmployee.AccountLocationId, AccountEmployee.CreatedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             AccountEmployee.CreatedByEmployeeId, AccountEmployee.ModifiedOn, "& _ 
                "AccountEmployee.ModifiedByEmployeeId , AccountEmployee.IsForcePasswordChange, Ac"& _ 
                "countEmployee.PasswordChangedDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployee INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Account ON AccountEmployee.AccountId = Account.Accoun"& _ 
                "tId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployee.Login = @Login) AND (AccountEmployee.Password ="& _ 
                " @Password) AND (Account.AccountLogin = @AccountLogin)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login", Global.System.Data.SqlDbType.[Variant], 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountLogin", Global.System.Data.SqlDbType.[Variant], 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, Account"& _ 
                "HolidayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicy"& _ 
                "Id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountWorkingDayTypeId, AddressLine1, Address"& _ 
                "Line2, AllowedAccessFromIP, BillingTypeId, City, CountryId, CreatedByEmployeeId, "& _ 
                "CreatedOn, CustomField1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CustomField10, CustomField11, "& _ 
                "CustomField12, CustomField13, CustomField14, CustomField15, CustomField2, CustomF"& _ 
                "ield3, CustomField4, CustomField5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CustomField6, CustomField7,"& _ 
                " CustomField8, CustomField9, DefaultProjectId, EMailAddress, EmployeeCode, Employ"& _ 
                "eeManagerId, EmployeePayTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      EmployeeTypeId, ExternalUserClientId, F"& _ 
                "irstName, HiredDate, HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSe"& _ 
                "nd, IsForcePasswordChange, JobTitle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastName, LastScheduledEm"& _ 
                "ailSentTime, LastTimeOffCalculationScheduledTime, MiddleName, MobilePhoneNo, Modi"& _ 
                "fiedByEmployeeId, ModifiedOn, Notes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Password, PasswordChange"& _ 
                "dDate, PasswordVerificationCode, Prefix, StartDate, State, StatusId, TerminationD"& _ 
                "ate, TimeOffApprovalTypeId, TimeZoneId, Username, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "WorkPhoneNo, Zip, UserInterfaceLanguage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Account"& _ 
                "EmployeeId = @AccountEmployeeId)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (AccountEmployeeId IN (SELECT TOP (5) AccountEmployeeId FROM AccountEmp"& _ 
                "loyee AS AccountEmployee_1 WHERE (AccountId = @AccountId) AND (IsDeleted <> 1) O"& _ 
                "RDER BY AccountEmployeeId)) AND (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, CustomField1, CustomFie"& _ 
                "ld10, CustomField11, CustomField12, CustomField13, CustomField14, CustomField15,"& _ 
                " CustomField2, CustomField3, CustomField4, CustomField5, CustomField6, CustomFiel"& _ 
                "d7, CustomField8, CustomField9, DefaultProjectId, EMailAddress, EmployeeCode, Emp"& _ 
                "loyeeManagerId, EmployeePayTypeId, EmployeeTypeId, ExternalUserClientId, FirstNa"& _ 
                "me, FirstName + ' ' + LastName AS FullName, HiredDate, HomePhoneNo, InitialPolicy"& _ 
                ", IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordChange, JobTitle, LastName, "& _ 
                "LastScheduledEmailSentTime, LastTimeOffCalculationScheduledTime, MiddleName, Mobi"& _ 
                "lePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Password, PasswordChangedDat"& _ 
                "e, PasswordVerificationCode, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (AccountId = @AccountID) ORDER BY FirstName + ' ' + LastName"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (AccountId = @AccountID) AND (IsDisabled <> 1) AND (IsDeleted <> 1) AN"& _ 
                "D (AccountRoleId IN (SELECT AccountRoleId FROM AccountRole WHERE (Role <> 'Exter"& _ 
                "nal User'))) OR (AccountId = @AccountID) AND (AccountRoleId IN (SELECT AccountRol"& _ 
                "eId FROM AccountRole AS AccountRole_1 WHERE (Role <> 'External User'))) AND (Acco"& _ 
                "untEmployeeId = @AccountEmployeeId) ORDER BY FirstName + ' ' + LastName"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, CustomField1, CustomFie"& _ 
                "ld10, CustomField11, CustomField12, CustomField13, CustomField14, CustomField15,"& _ 
                " CustomField2, CustomField3, CustomField4, CustomField5, CustomField6, CustomFiel"& _ 
                "d7, CustomField8, CustomField9, DefaultProjectId, EMailAddress, EmployeeCode, Emp"& _ 
                "loyeeManagerId, EmployeePayTypeId, EmployeeTypeId, ExternalUserClientId, FirstNa"& _ 
                "me, FirstName + ' ' + LastName AS FullName, HiredDate, HomePhoneNo, InitialPolicy"& _ 
                ", IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordChange, JobTitle, LastName, "& _ 
                "LastScheduledEmailSentTime, LastTimeOffCalculationScheduledTime, MiddleName, Mobi"& _ 
                "lePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Password, PasswordChangedDat"& _ 
                "e, PasswordVerificationCode, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (EMailAddress = @EMailAddress)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, CustomField1, CustomFie"& _ 
                "ld10, CustomField11, CustomField12, CustomField13, CustomField14, CustomField15,"& _ 
                " CustomField2, CustomField3, CustomField4, CustomField5, CustomField6, CustomFiel"& _ 
                "d7, CustomField8, CustomField9, DefaultProjectId, EMailAddress, EmployeeCode, Emp"& _ 
                "loyeeManagerId, EmployeePayTypeId, EmployeeTypeId, ExternalUserClientId, FirstNa"& _ 
                "me, FirstName + ' ' + LastName AS FullName, HiredDate, HomePhoneNo, InitialPolicy"& _ 
                ", IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordChange, JobTitle, LastName, "& _ 
                "LastScheduledEmailSentTime, LastTimeOffCalculationScheduledTime, MiddleName, Mobi"& _ 
                "lePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Password, PasswordChangedDat"& _ 
                "e, PasswordVerificationCode, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (AccountId = @Account) AND (FirstName + ' ' + LastName = @FullName) AN"& _ 
                "D (IsDisabled <> 1) AND (IsDeleted <> 1)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Account", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FullName", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (EmployeeTypeId = @employeetypeid)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@employeetypeid", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, CustomField1, CustomFie"& _ 
                "ld10, CustomField11, CustomField12, CustomField13, CustomField14, CustomField15,"& _ 
                " CustomField2, CustomField3, CustomField4, CustomField5, CustomField6, CustomFiel"& _ 
                "d7, CustomField8, CustomField9, DefaultProjectId, EMailAddress, EmployeeCode, Emp"& _ 
                "loyeeManagerId, EmployeePayTypeId, EmployeeTypeId, ExternalUserClientId, FirstNa"& _ 
                "me, FirstName + ' ' + LastName AS FullName, HiredDate, HomePhoneNo, InitialPolicy"& _ 
                ", IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordChange, JobTitle, LastName, "& _ 
                "LastScheduledEmailSentTime, LastTimeOffCalculationScheduledTime, MiddleName, Mobi"& _ 
                "lePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Password, PasswordChangedDat"& _ 
                "e, PasswordVerificationCode, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (PasswordVerificationCode = @PasswordVerificationCode)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordVerificationCode", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordVerificationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountHolid"& _ 
                "ayTypeId, AccountId, AccountLocationId, AccountRoleId, AccountTimeOffPolicyId, A"& _ 
                "ccountWorkingDayTypeId, AddressLine1, AddressLine2, AllowedAccessFromIP, Billing"& _ 
                "TypeId, City, CountryId, CreatedByEmployeeId, CreatedOn, DefaultProjectId, EMailA"& _ 
                "ddress, EmployeeCode, EmployeeManagerId, EmployeePayTypeId, EmployeeTypeId, Exte"& _ 
                "rnalUserClientId, FirstName, FirstName + ' ' + LastName AS FullName, HiredDate, "& _ 
                "HomePhoneNo, InitialPolicy, IsDeleted, IsDisabled, IsEmailSend, IsForcePasswordCh"& _ 
                "ange, JobTitle, LastName, LastScheduledEmailSentTime, LastTimeOffCalculationSched"& _ 
                "uledTime, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes, Pa"& _ 
                "ssword, PasswordChangedDate, Prefix, StartDate, State, StatusId, TerminationDate,"& _ 
                " TimeOffApprovalTypeId, TimeZoneId, Username, WorkPhoneNo, Zip FROM AccountEmplo"& _ 
                "yee WHERE (Username = @Username) AND (IsDeleted <> 1)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Username", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "INSERT INTO AccountEmployee (Password, FirstName, LastName, MiddleName, EMailAddre"& _ 
                "ss, AccountId, AccountDepartmentId, AccountRoleId, AddressLine1, AddressLine2, C"& _ 
                "ity, Zip, CountryId, HomePhoneNo, WorkPhoneNo, MobilePhoneNo, BillingRateCurrenc"& _ 
                "yId, StartDate, StatusId, IsDeleted, IsDisabled, Login, Prefix, CreatedOn, Create"& _ 
                "dByEmployeeId, ModifiedOn, ModifiedByEmployeeId, AccountLocationId, BillingTypeI"& _ 
                "d, TimeZoneId) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES (@Password, @FirstName, @LastNa"& _ 
                "me, @MiddleName, @EMailAddress, @AccountId, @AccountDepartmentId, @AccountRoleId"& _ 
                ", @AddressLine1, @AddressLine2, @City, @Zip, @CountryId, @HomePhoneNo, @WorkPhone"& _ 
                "No, @MobilePhoneNo, @BillingRateCurrencyId, @StartDate, @StatusId, @IsDeleted, @"& _ 
                "IsDisabled, @Login, @Prefix, @CreatedOn, @CreatedByEmployeeId, @ModifiedOn, @Mod"& _ 
                "ifiedByEmployeeId, @AccountLocationId, @BillingTypeId, @TimeZoneId);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " SCOPE_IDENTITY()"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              AccountBillingRateId = @AccountBillingRateId"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBillingRateId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBillingRateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              AccountWorkingDayTypeId = AccountWorkingDay"& _ 
                "Type.AccountWorkingDayTypeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployee LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "      AccountWorkingDayType ON AccountEmployee.AccountId = AccountWorkingDayT"& _ 
                "ype.AccountId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployee.AccountId = @AccountId) AND "& _ 
                "(AccountWorkingDayType.MasterWorkingDayTypeId IS NOT NULL)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              AccountBillingRateId = AccountBillingRate."& _ 
                "AccountBillingRateId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployee CROSS JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   AccountBillingRate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployee.AccountId = @AccountId) AND "& _ 
                "(AccountBillingRate.AccountId = @AccountId)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              EMailAddress = EMailAddress + '-' + CONVERT(v"& _ 
                "archar, AccountId), Username = Username + '-' + CONVERT(varchar, AccountId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                " (AccountId = @AccountId)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              AccountBillingRateId = AccountWorkTypeBillin"& _ 
                "gRate.AccountBillingRateId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployee INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Ac"& _ 
                "countWorkTypeBillingRate ON AccountEmployee.AccountEmployeeId = AccountWorkTypeB"& _ 
                "illingRate.AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployee.AccountId = @AccountId)"& _ 
                " AND (AccountWorkTypeBillingRate.AccountId = @AccountId) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (AccountEmpl"& _ 
                "oyee.AccountBillingRateId IS NULL) AND (AccountEmployee.EmployeeTypeId IS NULL)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "UPDATE AccountEmployee " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET EmployeePayTypeId = @EmployeePayTypeId, StatusId "& _ 
                "= @StatusId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE AccountId = @AccountId"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeePayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeePayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              InitialPolicy = @InitialPolicy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId"& _ 
                " = @AccountEmployeeId)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialPolicy", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialPolicy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              IsDisabled = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountId = @AccountId)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              IsEmailSend = @IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId "& _ 
                "= @AccountEmployeeId)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              LastScheduledEmailSentTime = @LastScheduled"& _ 
                "EmailSentTime"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (IsEm"& _ 
                "ailSend = 1)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastScheduledEmailSentTime", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LastScheduledEmailSentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              LastTimeOffCalculationScheduledTime = @LastT"& _ 
                "imeOffCalculationScheduledTime"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastTimeOffCalculationScheduledTime", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LastTimeOffCalculationScheduledTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Password = @Password, PasswordChangedDate = G"& _ 
                "ETDATE(), IsForcePasswordChange = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (EMailAddress = @EmailAddress)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              PasswordChangedDate = @PasswordChangedDate"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountId = @AccountId)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordChangedDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordChangedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "Update AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Password = @Password"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where EmailAddress = @EmailAddress"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EMailAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              PasswordVerificationCode = @PasswordVerificat"& _ 
                "ionCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordVerificationCode", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordVerificationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "UPDATE    AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              UserInterfaceLanguage = @UserInterfaceLanguag"& _ 
                "e"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @Original_AccountEmployeeId)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserInterfaceLanguage", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "UserInterfaceLanguage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As AccountEmployee.AccountEmployeeDataTable, ByVal EMailAddress As String, ByVal ExistingAccountEmployeeId As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMailAddress,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ExistingAccountEmployeeId,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetByEMailAddressExcludingExistingEmployeeId(ByVal EMailAddress As String, ByVal ExistingAccountEmployeeId As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMailAddress,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ExistingAccountEmployeeId,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountEmployeesByNumberOfUserAllowed(ByVal AccountEmployeeId As Integer, ByVal NumberOfUsersAllowed As Integer, ByVal AccountId As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(NumberOfUsersAllowed,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAdminEmployeesByAccountId(ByVal AccountId As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetByEMailAddress(ByVal EMailAddress As String) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMailAddress,String)
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetByLoginPassword(ByVal Login As Object, ByVal Password As String, ByVal AccountLogin As Object) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Login,Object)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Password,String)
            End If
            If (AccountLogin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountLogin")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountLogin,Object)
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeID(ByVal AccountEmployeeId As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeIdInTop5(ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountID(ByVal AccountID As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountID,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdAndIsDisabled(ByVal AccountID As Integer, ByVal AccountEmployeeId As Integer) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountID,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmailAddress(ByVal EMailAddress As String) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EMailAddress,String)
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmployeeName(ByVal Account As Integer, ByVal FullName As String) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Account,Integer)
            If (FullName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FullName")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FullName,String)
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmployeeTypeId(ByVal employeetypeid As Global.System.Nullable(Of Byte)) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (employeetypeid.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(employeetypeid.Value,Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPasswordVerificationCode(ByVal PasswordVerificationCode As Global.System.Nullable(Of Global.System.Guid)) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (PasswordVerificationCode.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PasswordVerificationCode.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUsername(ByVal Username As String) As AccountEmployee.AccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (Username Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Username,String)
            End If
            Dim dataTable As AccountEmployee.AccountEmployeeDataTable = New AccountEmployee.AccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountEmployee.AccountEmployeeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountEmployee) As Integer
            Return Me.Adapter.Update(dataSet, "AccountEmployee")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AccountEmployeeId As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Password As String,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal EMailAddress As String,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountDepartmentId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountRoleId As Integer,  _
                    ByVal AddressLine1 As String,  _
                    ByVal AddressLine2 As String,  _
                    ByVal City As String,  _
                    ByVal Zip As String,  _
                    ByVal CountryId As Global.System.Nullable(Of Short),  _
                    ByVal HomePhoneNo As String,  _
                    ByVal WorkPhoneNo As String,  _
                    ByVal MobilePhoneNo As String,  _
                    ByVal StartDate As Global.System.Nullable(Of Date),  _
                    ByVal TerminationDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDeleted As Boolean,  _
                    ByVal IsDisabled As Global.System.Nullable(Of Boolean),  _
                    ByVal DefaultProjectId As Global.System.Nullable(Of Integer),  _
                    ByVal Prefix As String,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal AccountLocationId As Global.System.Nullable(Of Integer),  _
                    ByVal Notes As String,  _
                    ByVal BillingTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal TimeZoneId As Global.System.Nullable(Of Byte),  _
                    ByVal State As String,  _
                    ByVal AllowedAccessFromIP As String,  _
                    ByVal ExternalUserClientId As Global.System.Nullable(Of Integer),  _
                    ByVal EmployeeTypeId As Global.System.Nullable(Of Byte),  _
                    ByVal AccountBillingRateId As Global.System.Nullable(Of Integer),  _
                    ByVal Username As String,  _
                    ByVal EmployeeCode As String,  _
                    ByVal EmployeeManagerId As Global.System.Nullable(Of Integer),  _
                    ByVal JobTitle As String,  _
                    ByVal EmployeePayTypeId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal HiredDate As Global.System.Nullable(Of Date),  _
                    ByVal StatusId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountWorkingDayTypeId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal LastScheduledEmailSentTime As Global.System.Nullable(Of Date),  _
                    ByVal AccountTimeOffPolicyId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal TimeOffApprovalTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal LastTimeOffCalculationScheduledTime As Global.System.Nullable(Of Date),  _
                    ByVal InitialPolicy As Global.System.Nullable(Of Boolean),  _
                    ByVal AccountHolidayTypeId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal IsEmailSend As Boolean,  _
                    ByVal IsForcePasswordChange As Boolean,  _
                    ByVal PasswordChangedDate As Global.System.Nullable(Of Date),  _
                    ByVal PasswordVerificationCode As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal CustomField15 As String,  _
                    ByVal CustomField14 As String,  _
                    ByVal CustomField13 As String,  _
                    ByVal CustomField12 As String,  _
                    ByVal CustomField11 As String,  _
                    ByVal CustomField10 As String,  _
                    ByVal CustomField9 As String,  _
                    ByVal CustomField8 As String,  _
                    ByVal CustomField7 As String,  _
                    ByVal CustomField6 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField1 As String,  _
                    ByVal UserInterfaceLanguage As String) As Integer
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Password,String)
            End If
            If (FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FirstName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LastName,String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MiddleName,String)
            End If
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EMailAddress,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(AccountId,Integer)
            If (AccountDepartmentId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AccountDepartmentId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(AccountRoleId,Integer)
            If (AddressLine1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AddressLine1,String)
            End If
            If (AddressLine2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AddressLine2,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(City,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Zip,String)
            End If
            If (CountryId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CountryId.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (HomePhoneNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(HomePhoneNo,String)
            End If
            If (WorkPhoneNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(WorkPhoneNo,String)
            End If
            If (MobilePhoneNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MobilePhoneNo,String)
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TerminationDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TerminationDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(IsDeleted,Boolean)
            If (IsDisabled.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IsDisabled.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DefaultProjectId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DefaultProjectId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Prefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Prefix,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(CreatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(ModifiedOn,Date)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(ModifiedByEmployeeId,Integer)
            If (AccountLocationId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(AccountLocationId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Notes,String)
            End If
            If (BillingTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BillingTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TimeZoneId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TimeZoneId.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(State,String)
            End If
            If (AllowedAccessFromIP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(AllowedAccessFromIP,String)
            End If
            If (ExternalUserClientId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ExternalUserClientId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (EmployeeTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(EmployeeTypeId.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AccountBillingRateId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(AccountBillingRateId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Username Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Username,String)
            End If
            If (EmployeeCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(EmployeeCode,String)
            End If
            If (EmployeeManagerId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(EmployeeManagerId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (JobTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(JobTitle,String)
            End If
            If (EmployeePayTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(EmployeePayTypeId.Value,Global.System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (HiredDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(HiredDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (StatusId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(StatusId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (AccountWorkingDayTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(AccountWorkingDayTypeId.Value,Global.System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (LastScheduledEmailSentTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(LastScheduledEmailSentTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeOffPolicyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(AccountTimeOffPolicyId.Value,Global.System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TimeOffApprovalTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(TimeOffApprovalTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (LastTimeOffCalculationScheduledTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(LastTimeOffCalculationScheduledTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (InitialPolicy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(InitialPolicy.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (AccountHolidayTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(AccountHolidayTypeId.Value,Global.System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(IsEmailSend,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(IsForcePasswordChange,Boolean)
            If (PasswordChangedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PasswordChangedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PasswordVerificationCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PasswordVerificationCode.Value,Global.System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CustomField15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CustomField15,String)
            End If
            If (CustomField14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CustomField14,String)
            End If
            If (CustomField13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(CustomField13,String)
            End If
            If (CustomField12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(CustomField12,String)
            End If
            If (CustomField11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CustomField11,String)
            End If
            If (CustomField10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CustomField10,String)
            End If
            If (CustomField9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(CustomField9,String)
            End If
            If (CustomField8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(CustomField8,String)
            End If
            If (CustomField7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(CustomField7,String)
            End If
            If (CustomField6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(CustomField6,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CustomField5,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(CustomField4,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CustomField3,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CustomField2,String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CustomField1,String)
            End If
            If (UserInterfaceLanguage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(UserInterfaceLanguage,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Password As String,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal EMailAddress As String,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountDepartmentId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountRoleId As Integer,  _
                    ByVal AddressLine1 As String,  _
                    ByVal AddressLine2 As String,  _
                    ByVal City As String,  _
                    ByVal Zip As String,  _
                    ByVal CountryId As Global.System.Nullable(Of Short),  _
                    ByVal HomePhoneNo As String,  _
                    ByVal WorkPhoneNo As String,  _
                    ByVal MobilePhoneNo As String,  _
                    ByVal StartDate As Global.System.Nullable(Of Date),  _
                    ByVal TerminationDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDeleted As Boolean,  _
                    ByVal IsDisabled As Global.System.Nullable(Of Boolean),  _
                    ByVal DefaultProjectId As Global.System.Nullable(Of Integer),  _
                    ByVal Prefix As String,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal AccountLocationId As Global.System.Nullable(Of Integer),  _
                    ByVal Notes As String,  _
                    ByVal BillingTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal TimeZoneId As Global.System.Nullable(Of Byte),  _
                    ByVal State As String,  _
                    ByVal AllowedAccessFromIP As String,  _
                    ByVal ExternalUserClientId As Global.System.Nullable(Of Integer),  _
                    ByVal EmployeeTypeId As Global.System.Nullable(Of Byte),  _
                    ByVal AccountBillingRateId As Global.System.Nullable(Of Integer),  _
                    ByVal Username As String,  _
                    ByVal EmployeeCode As String,  _
                    ByVal EmployeeManagerId As Global.System.Nullable(Of Integer),  _
                    ByVal JobTitle As String,  _
                    ByVal EmployeePayTypeId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal HiredDate As Global.System.Nullable(Of Date),  _
                    ByVal StatusId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountWorkingDayTypeId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal LastScheduledEmailSentTime As Global.System.Nullable(Of Date),  _
                    ByVal AccountTimeOffPolicyId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal TimeOffApprovalTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal LastTimeOffCalculationScheduledTime As Global.System.Nullable(Of Date),  _
                    ByVal InitialPolicy As Global.System.Nullable(Of Boolean),  _
                    ByVal AccountHolidayTypeId As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal IsEmailSend As Boolean,  _
                    ByVal IsForcePasswordChange As Boolean,  _
                    ByVal PasswordChangedDate As Global.System.Nullable(Of Date),  _
                    ByVal PasswordVerificationCode As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal CustomField15 As String,  _
                    ByVal CustomField14 As String,  _
                    ByVal CustomField13 As String,  _
                    ByVal CustomField12 As String,  _
                    ByVal CustomField11 As String,  _
                    ByVal CustomField10 As String,  _
                    ByVal CustomField9 As String,  _
                    ByVal CustomField8 As String,  _
                    ByVal CustomField7 As String,  _
                    ByVal CustomField6 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField1 As String,  _
                    ByVal UserInterfaceLanguage As String,  _
                    ByVal Original_AccountEmployeeId As Integer) As Integer
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Password,String)
            End If
            If (FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LastName,String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MiddleName,String)
            End If
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EMailAddress,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AccountId,Integer)
            If (AccountDepartmentId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AccountDepartmentId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AccountRoleId,Integer)
            If (AddressLine1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AddressLine1,String)
            End If
            If (AddressLine2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AddressLine2,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(City,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Zip,String)
            End If
            If (CountryId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CountryId.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (HomePhoneNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(HomePhoneNo,String)
            End If
            If (WorkPhoneNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(WorkPhoneNo,String)
            End If
            If (MobilePhoneNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MobilePhoneNo,String)
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TerminationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TerminationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IsDeleted,Boolean)
            If (IsDisabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IsDisabled.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DefaultProjectId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DefaultProjectId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Prefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Prefix,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ModifiedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ModifiedByEmployeeId,Integer)
            If (AccountLocationId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(AccountLocationId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Notes,String)
            End If
            If (BillingTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BillingTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TimeZoneId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TimeZoneId.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(State,String)
            End If
            If (AllowedAccessFromIP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(AllowedAccessFromIP,String)
            End If
            If (ExternalUserClientId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ExternalUserClientId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (EmployeeTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(EmployeeTypeId.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AccountBillingRateId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(AccountBillingRateId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Username Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Username,String)
            End If
            If (EmployeeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(EmployeeCode,String)
            End If
            If (EmployeeManagerId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(EmployeeManagerId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (JobTitle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(JobTitle,String)
            End If
            If (EmployeePayTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(EmployeePayTypeId.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (HiredDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(HiredDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (StatusId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(StatusId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (AccountWorkingDayTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(AccountWorkingDayTypeId.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (LastScheduledEmailSentTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(LastScheduledEmailSentTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeOffPolicyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(AccountTimeOffPolicyId.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TimeOffApprovalTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TimeOffApprovalTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (LastTimeOffCalculationScheduledTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(LastTimeOffCalculationScheduledTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (InitialPolicy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(InitialPolicy.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (AccountHolidayTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(AccountHolidayTypeId.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(IsEmailSend,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(IsForcePasswordChange,Boolean)
            If (PasswordChangedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PasswordChangedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PasswordVerificationCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PasswordVerificationCode.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CustomField15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CustomField15,String)
            End If
            If (CustomField14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(CustomField14,String)
            End If
            If (CustomField13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(CustomField13,String)
            End If
            If (CustomField12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(CustomField12,String)
            End If
            If (CustomField11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CustomField11,String)
            End If
            If (CustomField10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CustomField10,String)
            End If
            If (CustomField9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(CustomField9,String)
            End If
            If (CustomField8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(CustomField8,String)
            End If
            If (CustomField7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(CustomField7,String)
            End If
            If (CustomField6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(CustomField6,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(CustomField5,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(CustomField4,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(CustomField3,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(CustomField2,String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(CustomField1,String)
            End If
            If (UserInterfaceLanguage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(UserInterfaceLanguage,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertEmployee(ByVal Password As String, ByVal FirstName As String, ByVal LastName As String, ByVal MiddleName As String, ByVal EMailAddress As String, ByVal AccountId As Integer, ByVal AccountDepartmentId As Global.System.Nullable(Of Integer), ByVal AccountRoleId As Integer, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal City As String, ByVal Zip As String, ByVal CountryId As Global.System.Nullable(Of Short), ByVal HomePhoneNo As String, ByVal WorkPhoneNo As String, ByVal MobilePhoneNo As String, ByVal BillingRateCurrencyId As Global.System.Nullable(Of Integer), ByVal StartDate As Global.System.Nullable(Of Date), ByVal StatusId As Global.System.Nullable(Of Integer), ByVal IsDeleted As Boolean, ByVal IsDisabled As Global.System.Nullable(Of Boolean), ByVal Login As String, ByVal Prefix As String, ByVal CreatedOn As Date, ByVal CreatedByEmployeeId As Integer, ByVal ModifiedOn As Date, ByVal ModifiedByEmployeeId As Integer, ByVal AccountLocationId As Global.System.Nullable(Of Integer), ByVal BillingTypeId As Global.System.Nullable(Of Integer), ByVal TimeZoneId As Global.System.Nullable(Of Byte)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(15)
            ' The command's parameters, in the order of its VALUES list, were never declared.
            Dim values() As Object = {Password, FirstName, LastName, MiddleName, EMailAddress, AccountId, AccountDepartmentId, AccountRoleId, AddressLine1, AddressLine2, City, Zip, CountryId, HomePhoneNo, WorkPhoneNo, MobilePhoneNo, BillingRateCurrencyId, StartDate, StatusId, IsDeleted, IsDisabled, Login, Prefix, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, AccountLocationId, BillingTypeId, TimeZoneId}
            command.Parameters.Clear()
            For Each name As Global.System.Text.RegularExpressions.Match In Global.System.Text.RegularExpressions.Regex.Matches(command.CommandText, "@\w+")
                command.Parameters.AddWithValue(name.Value, If(values(command.Parameters.Count), Global.System.DBNull.Value))
            Next
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateAccountBillingRateId(ByVal AccountBillingRateId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(16)
            If (AccountBillingRateId.HasValue = true) Then
                command.Parameters(0).Value = CType(AccountBillingRateId.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateAccountWorkingDayTypeId(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(17)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateBillingRateIdInNewEmployee(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(18)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateEmailAddressAndUserNameWithAccountIdForDisabledAccount(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(19)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateEmployeeBillingRateWhichIsNotExists(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(20)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateEmployeeTypeIdAndStatusId(ByVal EmployeePayTypeId As Global.System.Nullable(Of Global.System.Guid), ByVal StatusId As Global.System.Nullable(Of Integer), ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(21)
            If (EmployeePayTypeId.HasValue = true) Then
                command.Parameters(0).Value = CType(EmployeePayTypeId.Value,Global.System.Guid)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StatusId.HasValue = true) Then
                command.Parameters(1).Value = CType(StatusId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInitialPolicyByEmployeeId(ByVal InitialPolicy As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(22)
            If (InitialPolicy.HasValue = true) Then
                command.Parameters(0).Value = CType(InitialPolicy.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsDisabledForAccountDisable(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(23)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendByAccountEmployeeId(ByVal IsEmailSend As Boolean, ByVal AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(24)
            command.Parameters(0).Value = CType(IsEmailSend,Boolean)
            command.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLastScheduledEmailSentTime(ByVal LastScheduledEmailSentTime As Global.System.Nullable(Of Date), ByVal AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(25)
            If (LastScheduledEmailSentTime.HasValue = true) Then
                command.Parameters(0).Value = CType(LastScheduledEmailSentTime.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLastTimeOffCalculationScheduledTimeByEmployeeId(ByVal LastTimeOffCalculationScheduledTime As Global.System.Nullable(Of Date), ByVal AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(26)
            If (LastTimeOffCalculationScheduledTime.HasValue = true) Then
                command.Parameters(0).Value = CType(LastTimeOffCalculationScheduledTime.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePasswordAndPasswordChangedDateByEmailAddress(ByVal Password As String, ByVal EmailAddress As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(27)
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                command.Parameters(0).Value = CType(Password,String)
            End If
            If (EmailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailAddress")
            Else
                command.Parameters(1).Value = CType(EmailAddress,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePasswordChangedDateByAccountId(ByVal PasswordChangedDate As Global.System.Nullable(Of Date), ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(28)
            If (PasswordChangedDate.HasValue = true) Then
                command.Parameters(0).Value = CType(PasswordChangedDate.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePasswordReset(ByVal Password As String, ByVal EmailAddress As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(29)
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                command.Parameters(0).Value = CType(Password,String)
            End If
            If (EmailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailAddress")
            Else
                command.Parameters(1).Value = CType(EmailAddress,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePasswordVerificationCodeByAccountEmployeeId(ByVal PasswordVerificationCode As Global.System.Nullable(Of Global.System.Guid), ByVal AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(30)
            If (PasswordVerificationCode.HasValue = true) Then
                command.Parameters(0).Value = CType(PasswordVerificationCode.Value,Global.System.Guid)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateUILanguageByAccountEmployeeID(ByVal UserInterfaceLanguage As String, ByVal Original_AccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(31)
            If (UserInterfaceLanguage Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(UserInterfaceLanguage,String)
            End If
            command.Parameters(1).Value = CType(Original_AccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        Public Function UpdateEmployeeCustomFieldByCustomFieldId(ByVal CustomFieldColumnName As String, ByVal AccountId As Integer)
            Dim customFieldConnection As SqlClient.SqlConnection = New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString)
            customFieldConnection.Open()

            Dim command As SqlClient.SqlCommand = New SqlClient.SqlCommand()
            command.Connection = customFieldConnection
            Dim quotedColumnName As String = "[" & Replace(CustomFieldColumnName, "]", "]]") & "]"
            Dim commandText As String = "Update AccountEmployee Set " & quotedColumnName & " = NULL Where AccountId = @AccountId"
            command.CommandText = commandText
            command.Parameters.Add("@AccountId", SqlDbType.Int).Value = AccountId
            command.CommandTimeout = 1000
            Try
                command.ExecuteNonQuery()
            Finally
                customFieldConnection.Close()
            End Try

        End Function
    End Class
    
End Namespace
