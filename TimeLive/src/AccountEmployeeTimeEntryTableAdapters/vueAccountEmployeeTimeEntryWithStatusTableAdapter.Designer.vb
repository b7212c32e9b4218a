Namespace AccountEmployeeTimeEntryTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTimeEntryWithStatusTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Function GetDataByAccountEmployeeIdAndDateRangeWithStatus(ByVal AccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, Optional ByVal IsFromMobileTimeSheet As Boolean = False) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable
            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim cmdTxt As String = "SELECT     vueAccountEmployeeTimeEntryWithStatus.* FROM vueAccountEmployeeTimeEntryWithStatus LEFT OUTER JOIN AccountProject On vueAccountEmployeeTimeEntryWithStatus.AccountProjectId = AccountProject.AccountProjectId where"

            If IsFromMobileTimeSheet Then
                cmdTxt += " (IsTimeOff = 0) and"
            End If

            cmdTxt += " (AccountEmployeeId = @AccountEmployeeId) and"
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeId", SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeId").Value = AccountEmployeeId

            cmdTxt += " (TimeEntryDate >= @TimeEntryStartDate) and (TimeEntryDate <= @TimeEntryEndDate)"
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryStartDate", SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryStartDate").Value = TimeEntryStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryEndDate", SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryEndDate").Value = TimeEntryEndDate

            cmdTxt += " ORDER BY vueAccountEmployeeTimeEntryWithStatus.TimeEntryDate, vueAccountEmployeeTimeEntryWithStatus.AccountProjectId, vueAccountEmployeeTimeEntryWithStatus.AccountProjectTaskId, vueAccountEmployeeTimeEntryWithStatus.CreatedOn "
            Me.Adapter.SelectCommand.CommandText = cmdTxt
            Dim dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable = New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Function GetDataByAccountEmployeeTimeEntryPeriodId(ByVal AccountEmployeeTimeEntryPeriodId As Guid, Optional ByVal IsFromMobileTimeSheet As Boolean = False) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable
            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim cmdTxt As String = "SELECT     vueAccountEmployeeTimeEntryWithStatus.* FROM vueAccountEmployeeTimeEntryWithStatus LEFT OUTER JOIN AccountProject On vueAccountEmployeeTimeEntryWithStatus.AccountProjectId = AccountProject.AccountProjectId where"

            If IsFromMobileTimeSheet Then
                cmdTxt += " (IsTimeOff = 0) and"
            End If

            cmdTxt += " (AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId) "
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeTimeEntryPeriodId", SqlDbType.UniqueIdentifier)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeTimeEntryPeriodId").Value = AccountEmployeeTimeEntryPeriodId

            If (DBUtilities.GetSortTimesheet() = "Default") Then
                cmdTxt += " ORDER BY vueAccountEmployeeTimeEntryWithStatus.TimeEntryDate, vueAccountEmployeeTimeEntryWithStatus.AccountProjectId, vueAccountEmployeeTimeEntryWithStatus.AccountProjectTaskId, vueAccountEmployeeTimeEntryWithStatus.CreatedOn "
            Else
                cmdTxt += " ORDER BY vueAccountEmployeeTimeEntryWithStatus.PartyName, vueAccountEmployeeTimeEntryWithStatus.TimeEntryDate "
            End If

            Me.Adapter.SelectCommand.CommandText = cmdTxt
            Dim dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable = New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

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
            tableMapping.DataSetTable = "vueAccountEmployeeTimeEntryWithStatus"
            tableMapping.ColumnMappings.Add("AccountCostCenter", "AccountCostCenter")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("AccountWorkType", "AccountWorkType")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryId", "AccountEmployeeTimeEntryId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("TimeEntryDate", "TimeEntryDate")
            tableMapping.ColumnMappings.Add("StartTime", "StartTime")
            tableMapping.ColumnMappings.Add("EndTime", "EndTime")
            tableMapping.ColumnMappings.Add("TotalTime", "TotalTime")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalPathId", "TimeSheetApprovalPathId")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("TeamLeadApproved", "TeamLeadApproved")
            tableMapping.ColumnMappings.Add("ProjectManagerApproved", "ProjectManagerApproved")
            tableMapping.ColumnMappings.Add("AdministratorApproved", "AdministratorApproved")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("Rejected", "Rejected")
            tableMapping.ColumnMappings.Add("BillingRate", "BillingRate")
            tableMapping.ColumnMappings.Add("AccountPartyId", "AccountPartyId")
            tableMapping.ColumnMappings.Add("Submitted", "Submitted")
            tableMapping.ColumnMappings.Add("AccountWorkTypeId", "AccountWorkTypeId")
            tableMapping.ColumnMappings.Add("EmployeeRate", "EmployeeRate")
            tableMapping.ColumnMappings.Add("AccountCostCenterId", "AccountCostCenterId")
            tableMapping.ColumnMappings.Add("BillingRateCurrencyId", "BillingRateCurrencyId")
            tableMapping.ColumnMappings.Add("EmployeeRateCurrencyId", "EmployeeRateCurrencyId")
            tableMapping.ColumnMappings.Add("BillingRateExchangeRate", "BillingRateExchangeRate")
            tableMapping.ColumnMappings.Add("EmployeeRateExchangeRate", "EmployeeRateExchangeRate")
            tableMapping.ColumnMappings.Add("AccountBaseCurrencyId", "AccountBaseCurrencyId")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryPeriodId", "AccountEmployeeTimeEntryPeriodId")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryApprovalProjectId", "AccountEmployeeTimeEntryApprovalProjectId")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingTimesheetId", "AccountTimeExpenseBillingTimesheetId")
            tableMapping.ColumnMappings.Add("Billed", "Billed")
            tableMapping.ColumnMappings.Add("IsApproved", "IsApproved")
            tableMapping.ColumnMappings.Add("IsReject", "IsReject")
            tableMapping.ColumnMappings.Add("PartyName", "PartyName")
            tableMapping.ColumnMappings.Add("PartyNick", "PartyNick")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("PeriodDescription", "PeriodDescription")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("IsTimeOff", "IsTimeOff")
            tableMapping.ColumnMappings.Add("AccountTimeOffTypeId", "AccountTimeOffTypeId")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeOffRequestId", "AccountEmployeeTimeOffRequestId")
            tableMapping.ColumnMappings.Add("AccountTimeOffType", "AccountTimeOffType")
            tableMapping.ColumnMappings.Add("IsTimeOffRequestRequired", "IsTimeOffRequestRequired")
            tableMapping.ColumnMappings.Add("Percentage", "Percentage")
            tableMapping.ColumnMappings.Add("CustomField1", "CustomField1")
            tableMapping.ColumnMappings.Add("CustomField2", "CustomField2")
            tableMapping.ColumnMappings.Add("CustomField3", "CustomField3")
            tableMapping.ColumnMappings.Add("CustomField4", "CustomField4")
            tableMapping.ColumnMappings.Add("CustomField5", "CustomField5")
            tableMapping.ColumnMappings.Add("CustomField6", "CustomField6")
            tableMapping.ColumnMappings.Add("CustomField7", "CustomField7")
            tableMapping.ColumnMappings.Add("CustomField8", "CustomField8")
            tableMapping.ColumnMappings.Add("CustomField9", "CustomField9")
            tableMapping.ColumnMappings.Add("CustomField10", "CustomField10")
            tableMapping.ColumnMappings.Add("CustomField11", "CustomField11")
            tableMapping.ColumnMappings.Add("CustomField12", "CustomField12")
            tableMapping.ColumnMappings.Add("CustomField13", "CustomField13")
            tableMapping.ColumnMappings.Add("CustomField14", "CustomField14")
            tableMapping.ColumnMappings.Add("CustomField15", "CustomField15")
            tableMapping.ColumnMappings.Add("Hours", "Hours")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT AccountCostCenter, ProjectName, AccountWorkType, TaskName, AccountEmployeeT"& _ 
                "imeEntryId, AccountEmployeeId, TimeEntryDate, StartTime, EndTime, TotalTime, Acco"& _ 
                "untProjectId, AccountProjectTaskId, Description, TimeSheetApprovalPathId, Approve"& _ 
                "d, TeamLeadApproved, ProjectManagerApproved, AdministratorApproved, CreatedOn, M"& _ 
                "odifiedOn, Rejected, BillingRate, AccountPartyId, Submitted, AccountWorkTypeId, E"& _ 
                "mployeeRate, AccountCostCenterId, BillingRateCurrencyId, EmployeeRateCurrencyId, "& _ 
                "BillingRateExchangeRate, EmployeeRateExchangeRate, AccountBaseCurrencyId, Account"& _ 
                "EmployeeTimeEntryPeriodId, AccountEmployeeTimeEntryApprovalProjectId, AccountTime"& _ 
                "ExpenseBillingTimesheetId, Billed, IsApproved, IsReject, PartyName, PartyNick, Ac"& _ 
                "countClientId, PeriodDescription, AccountId, IsTimeOff, Hours, AccountTimeOffTyp"& _ 
                "eId, AccountEmployeeTimeOffRequestId, AccountTimeOffType, IsTimeOffRequestRequire"& _ 
                "d, Percentage, CustomField1, CustomField2, CustomField3, CustomField4, CustomFiel"& _ 
                "d5, CustomField6, CustomField7, CustomField8, CustomField9, CustomField10, Custom"& _ 
                "Field11, CustomField12, CustomField13, CustomField14, CustomField15 FROM vueAccou"& _ 
                "ntEmployeeTimeEntryWithStatus"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable = New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryWithStatusDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
