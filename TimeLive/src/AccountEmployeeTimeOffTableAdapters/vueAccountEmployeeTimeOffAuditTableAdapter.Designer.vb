Option Strict Off
Option Explicit On

Namespace AccountEmployeeTimeOffTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTimeOffAuditTableAdapter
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
            tableMapping.DataSetTable = "vueAccountEmployeeTimeOffAudit"
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeOffAuditId", "AccountEmployeeTimeOffAuditId")
            tableMapping.ColumnMappings.Add("AccountTimeOffTypeId", "AccountTimeOffTypeId")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicyId", "AccountTimeOffPolicyId")
            tableMapping.ColumnMappings.Add("SystemEarnPeriodId", "SystemEarnPeriodId")
            tableMapping.ColumnMappings.Add("SystemResetToZeroTypeId", "SystemResetToZeroTypeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("EffectiveDate", "EffectiveDate")
            tableMapping.ColumnMappings.Add("EarnedHours", "EarnedHours")
            tableMapping.ColumnMappings.Add("ConsumeHours", "ConsumeHours")
            tableMapping.ColumnMappings.Add("AvailableHours", "AvailableHours")
            tableMapping.ColumnMappings.Add("CarryForward", "CarryForward")
            tableMapping.ColumnMappings.Add("ResetToHours", "ResetToHours")
            tableMapping.ColumnMappings.Add("PolicyEarnHours", "PolicyEarnHours")
            tableMapping.ColumnMappings.Add("MaximumAvailable", "MaximumAvailable")
            tableMapping.ColumnMappings.Add("InitialSetToHours", "InitialSetToHours")
            tableMapping.ColumnMappings.Add("LastEarnedDate", "LastEarnedDate")
            tableMapping.ColumnMappings.Add("LastResetDate", "LastResetDate")
            tableMapping.ColumnMappings.Add("AuditPeriodType", "AuditPeriodType")
            tableMapping.ColumnMappings.Add("TimeOffType", "TimeOffType")
            tableMapping.ColumnMappings.Add("AuditAction", "AuditAction")
            tableMapping.ColumnMappings.Add("ExecutionType", "ExecutionType")
            tableMapping.ColumnMappings.Add("AuditSource", "AuditSource")
            tableMapping.ColumnMappings.Add("TimeOffPolicy", "TimeOffPolicy")
            tableMapping.ColumnMappings.Add("SortOrder", "SortOrder")
            tableMapping.ColumnMappings.Add("ExecutedDate", "ExecutedDate")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("EarnPeriod", "EarnPeriod")
            tableMapping.ColumnMappings.Add("ResetPeriod", "ResetPeriod")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("HiredDate", "HiredDate")
            tableMapping.ColumnMappings.Add("DepartmentName", "DepartmentName")
            tableMapping.ColumnMappings.Add("Role", "Role")
            tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("AccountLocation", "AccountLocation")
            tableMapping.ColumnMappings.Add("DepartmentCode", "DepartmentCode")
            tableMapping.ColumnMappings.Add("AccountRoleId", "AccountRoleId")
            tableMapping.ColumnMappings.Add("AccountDepartmentId", "AccountDepartmentId")
            tableMapping.ColumnMappings.Add("AccountLocationId", "AccountLocationId")
            tableMapping.ColumnMappings.Add("AccountWorkingDayTypeId", "AccountWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("EarnedDay", "EarnedDay")
            tableMapping.ColumnMappings.Add("ConsumeDay", "ConsumeDay")
            tableMapping.ColumnMappings.Add("AvailableDay", "AvailableDay")
            tableMapping.ColumnMappings.Add("CarryForwardDay", "CarryForwardDay")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeTimeOffAuditId, AccountTimeOffTypeId, AccountTimeOffPoli"& _ 
                "cyId, SystemEarnPeriodId, SystemResetToZeroTypeId, AccountId, CreatedByEmployeeI"& _ 
                "d, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ModifiedByEmployeeId, EffectiveDate,"& _ 
                " EarnedHours, ConsumeHours, AvailableHours, CarryForward, ResetToHours, PolicyEa"& _ 
                "rnHours, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      InitialSetToHours, LastEar"& _ 
                "nedDate, LastResetDate, AuditPeriodType, TimeOffType, AuditAction, ExecutionType"& _ 
                ", AuditSource, TimeOffPolicy, SortOrder, ExecutedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CreatedOn, ModifiedOn, EarnPeriod, ResetPeriod, EmployeeName, FirstName, LastNam"& _ 
                "e, HiredDate, DepartmentName, Role, EmployeeCode, EMailAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Acc"& _ 
                "ountLocation, DepartmentCode, AccountRoleId, AccountDepartmentId, AccountLocatio"& _ 
                "nId, AccountWorkingDayTypeId, EarnedDay, ConsumeDay, AvailableDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CarryForwardDay, AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffAudit"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountEmployeeTimeOffAuditId, AccountTimeOffTypeId, AccountTimeOffPoli"& _ 
                "cyId, SystemEarnPeriodId, SystemResetToZeroTypeId, AccountId, CreatedByEmployeeI"& _ 
                "d, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ModifiedByEmployeeId, EffectiveDate,"& _ 
                " EarnedHours, ConsumeHours, AvailableHours, CarryForward, ResetToHours, PolicyEa"& _ 
                "rnHours, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      InitialSetToHours, LastEar"& _ 
                "nedDate, LastResetDate, AuditPeriodType, TimeOffType, AuditAction, ExecutionType"& _ 
                ", AuditSource, TimeOffPolicy, SortOrder, ExecutedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CreatedOn, ModifiedOn, EarnPeriod, ResetPeriod, EmployeeName, FirstName, LastNam"& _ 
                "e, HiredDate, DepartmentName, Role, EmployeeCode, EMailAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Acc"& _ 
                "ountLocation, DepartmentCode, AccountRoleId, AccountDepartmentId, AccountLocatio"& _ 
                "nId, AccountWorkingDayTypeId, EarnedDay, ConsumeDay, AvailableDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CarryForwardDay, AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffAudit"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "ORDER BY SortOrder DESC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountEmployeeTimeOffAuditId, AccountTimeOffTypeId, AccountTimeOffPoli"& _ 
                "cyId, SystemEarnPeriodId, SystemResetToZeroTypeId, AccountId, CreatedByEmployeeI"& _ 
                "d, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ModifiedByEmployeeId, EffectiveDate,"& _ 
                " EarnedHours, ConsumeHours, AvailableHours, CarryForward, ResetToHours, PolicyEa"& _ 
                "rnHours, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      InitialSetToHours, LastEar"& _ 
                "nedDate, LastResetDate, AuditPeriodType, TimeOffType, AuditAction, ExecutionType"& _ 
                ", AuditSource, TimeOffPolicy, SortOrder, ExecutedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CreatedOn, ModifiedOn, EarnPeriod, ResetPeriod, EmployeeName, FirstName, LastNam"& _ 
                "e, HiredDate, DepartmentName, Role, EmployeeCode, EMailAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Acc"& _ 
                "ountLocation, DepartmentCode, AccountRoleId, AccountDepartmentId, AccountLocatio"& _ 
                "nId, AccountWorkingDayTypeId, EarnedDay, ConsumeDay, AvailableDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CarryForwardDay, AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffAudit"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (AccountTime"& _ 
                "OffTypeId = @AccountTimeOffTypeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY SortOrder DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetvueAccountEmployeeTimeOffAuditDataByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetvueAccountEmployeeTimeOffAuditDataByAccountEmployeTimeOffTypeIdandEmployeeId(ByVal AccountEmployeeId As Integer, ByVal AccountTimeOffTypeId As System.Guid) As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimeOffTypeId,System.Guid)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffAuditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
