Namespace dsEmployeeListReportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTableAdapter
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
            tableMapping.DataSetTable = "vueAccountEmployee"
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("DepartmentName", "DepartmentName")
            tableMapping.ColumnMappings.Add("Role", "Role")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountLocation", "AccountLocation")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("AccountDepartmentId", "AccountDepartmentId")
            tableMapping.ColumnMappings.Add("AccountLocationId", "AccountLocationId")
            tableMapping.ColumnMappings.Add("BillingType", "BillingType")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("ShowClockStartEnd", "ShowClockStartEnd")
            tableMapping.ColumnMappings.Add("TimeZoneId", "TimeZoneId")
            tableMapping.ColumnMappings.Add("MasterAccountRoleId", "MasterAccountRoleId")
            tableMapping.ColumnMappings.Add("DefaultCurrencyId", "DefaultCurrencyId")
            tableMapping.ColumnMappings.Add("CountryId", "CountryId")
            tableMapping.ColumnMappings.Add("CultureInfoName", "CultureInfoName")
            tableMapping.ColumnMappings.Add("TimeEntryFormat", "TimeEntryFormat")
            tableMapping.ColumnMappings.Add("AllowedAccessFromIP", "AllowedAccessFromIP")
            tableMapping.ColumnMappings.Add("AccountRoleId", "AccountRoleId")
            tableMapping.ColumnMappings.Add("AccountSessionTimeout", "AccountSessionTimeout")
            tableMapping.ColumnMappings.Add("ShowCompletedTasksInTimeSheet", "ShowCompletedTasksInTimeSheet")
            tableMapping.ColumnMappings.Add("CurrencySymbol", "CurrencySymbol")
            tableMapping.ColumnMappings.Add("IsCompanyOwnLogo", "IsCompanyOwnLogo")
            tableMapping.ColumnMappings.Add("AccountExpiryActivation", "AccountExpiryActivation")
            tableMapping.ColumnMappings.Add("LicenseActivation", "LicenseActivation")
            tableMapping.ColumnMappings.Add("EmployeeTypeId", "EmployeeTypeId")
            tableMapping.ColumnMappings.Add("ExternalUserClientId", "ExternalUserClientId")
            tableMapping.ColumnMappings.Add("AccountBillingRateId", "AccountBillingRateId")
            tableMapping.ColumnMappings.Add("ScheduledEmailSendTime", "ScheduledEmailSendTime")
            tableMapping.ColumnMappings.Add("LastScheduledEmailSentTime", "LastScheduledEmailSentTime")
            tableMapping.ColumnMappings.Add("Username", "Username")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("FromEmailAddress", "FromEmailAddress")
            tableMapping.ColumnMappings.Add("FromEmailAddressDisplayName", "FromEmailAddressDisplayName")
            tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("LockSubmittedRecords", "LockSubmittedRecords")
            tableMapping.ColumnMappings.Add("LockApprovedRecords", "LockApprovedRecords")
            tableMapping.ColumnMappings.Add("EmployeeNameWithCode", "EmployeeNameWithCode")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeId, FirstName, LastName, EMailAddress, DepartmentName, R"& _ 
                "ole, AccountId, AccountLocation, Password, AccountDepartmentId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountLocatio"& _ 
                "nId, BillingType, EmployeeName, ShowClockStartEnd, TimeZoneId, MasterAccountRole"& _ 
                "Id, DefaultCurrencyId, CountryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CultureInfoName, TimeEntryFormat, AllowedAccessFrom"& _ 
                "IP, AccountRoleId, AccountSessionTimeout, ShowCompletedTasksInTimeSheet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              CurrencySymbol, IsCompanyOwnLogo, AccountExpiryActivation, Licen"& _ 
                "seActivation, EmployeeTypeId, ExternalUserClientId, AccountBillingRateId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              ScheduledEmailSendTime, LastScheduledEmailSentTime, Username, IsD"& _ 
                "isabled, FromEmailAddress, FromEmailAddressDisplayName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      EmployeeC"& _ 
                "ode, Version, LockSubmittedRecords, LockApprovedRecords, EmployeeNameWithCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueA"& _ 
                "ccountEmployee"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountExpir"& _ 
                "yActivation, AccountId, AccountLocation, AccountLocationId, AccountRoleId, Accou"& _ 
                "ntSessionTimeout, AllowedAccessFromIP, BillingType, CountryId, CultureInfoName, "& _ 
                "CurrencySymbol, DefaultCurrencyId, DepartmentName, EMailAddress, EmployeeCode, E"& _ 
                "mployeeName, EmployeeNameWithCode, EmployeeTypeId, ExternalUserClientId, FirstNa"& _ 
                "me, FromEmailAddress, FromEmailAddressDisplayName, IsCompanyOwnLogo, IsDisabled,"& _ 
                " LastName, LastScheduledEmailSentTime, LicenseActivation, LockApprovedRecords, L"& _ 
                "ockSubmittedRecords, MasterAccountRoleId, Password, Role, ScheduledEmailSendTime"& _ 
                ", ShowClockStartEnd, ShowCompletedTasksInTimeSheet, TimeEntryFormat, TimeZoneId,"& _ 
                " Username, Version FROM vueAccountEmployee WHERE (AccountId = @AccountId) AND ("& _ 
                "@AccountLocationId = 0 OR AccountLocationId = @AccountLocationId) AND (@AccountD"& _ 
                "epartmentId = 0 OR AccountDepartmentId = @AccountDepartmentId) AND (@AccountRoleI"& _ 
                "d = 0 OR AccountRoleId = @AccountRoleId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountLocationId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountLocationId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountDepartmentId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountDepartmentId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountRoleId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountRoleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsEmployeeListReport.vueAccountEmployeeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsEmployeeListReport.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsEmployeeListReport.vueAccountEmployeeDataTable = New dsEmployeeListReport.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAccountIdLocationIdDepartmentId(ByVal dataTable As dsEmployeeListReport.vueAccountEmployeeDataTable, ByVal AccountId As Integer, ByVal AccountLocationId As Global.System.Nullable(Of Integer), ByVal AccountDepartmentId As Global.System.Nullable(Of Integer), ByVal AccountRoleId As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (AccountLocationId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountLocationId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AccountDepartmentId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountDepartmentId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(AccountRoleId,Integer)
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
        Public Overloads Overridable Function GetDataByAccountIdLocationIdDepartmentId(ByVal AccountId As Integer, ByVal AccountLocationId As Global.System.Nullable(Of Integer), ByVal AccountDepartmentId As Global.System.Nullable(Of Integer), ByVal AccountRoleId As Integer) As dsEmployeeListReport.vueAccountEmployeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (AccountLocationId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountLocationId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AccountDepartmentId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountDepartmentId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(AccountRoleId,Integer)
            Dim dataTable As dsEmployeeListReport.vueAccountEmployeeDataTable = New dsEmployeeListReport.vueAccountEmployeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
