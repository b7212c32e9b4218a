' Two table adapters read rows from SQL Server views into typed tables of TimeLiveDataSet: one for
' employees with billing rates, one for project summaries. Each adapter lazily builds three things
' on first use: a SqlDataAdapter with a column mapping, a SqlConnection from the
' LiveConnectionString configuration entry, and an array of select commands bound to that
' connection. Each public query method points the shared adapter's SelectCommand at one command,
' sets its parameters and fills a table. GetProjectsByAccountID instead builds its SQL and command
' on each call. Only select commands are created here, and assigning Connection re-points every
' held command at the new connection.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Configuration.Provider
Imports System.Web
Imports System.Web.Caching
Imports System.Web.Security
Imports System.Security.Permissions
Imports System.Linq.Expressions
Imports System.Security.Cryptography


Namespace TimeLiveDataSetTableAdapters
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Partial Public Class vueAccountEmployeeWithBillingRateTableAdapter
    Inherits System.ComponentModel.Component

#Region " Generated Code "

    ''' <summary>
    ''' Created on first read of Adapter and shared by every query method. Each method swaps in its
    ''' own SelectCommand, so the last query's command stays attached until the next call replaces
    ''' it.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Backing field for Connection. It stays Nothing until the getter builds it from configuration
    ''' or a caller assigns one through the setter.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' Holds the prepared select commands once built. Index 0 reads the whole view, and index 1
    ''' filters it by employee and work type.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' When True, Fill empties the caller's table before loading. GetData and
    ''' GetDataByAccountEmployeeId always fill a fresh table, so they never consult it.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' Defaults to clearing, so calling Fill repeatedly on the same table replaces its rows
        ' instead of piling results from several calls together.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' The null check makes the mapping setup run once per instance; every later query
            ' reuses the same adapter object.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' On first read the connection string comes from configuration. If the
            ' LiveConnectionString entry is absent, the lookup yields Nothing and reading its
            ' ConnectionString throws.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            ' The field is assigned before any command is touched. Reading CommandCollection below
            ' may build the commands, and that builder reads Connection, so it picks up this new
            ' value rather than loading the configured one.
            Me._connection = value
            ' Reading Adapter here creates the adapter if needed. Each insert, delete or update
            ' command is re-pointed only when it exists, so absent commands are skipped without
            ' error.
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
            ' Walks every prepared select command so queries issued after the swap run on the new
            ' connection. With the two commands built below, the loop runs for i = 0 and i = 1.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Building the commands reads the Connection getter, so the first access here also
            ' creates the connection if none has been assigned yet.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the adapter with one table mapping from the default result-set name to the typed
    ''' table vueAccountEmployeeWithBillingRate, pairing each view column with the typed column of
    ''' the same name. Because columns are matched by name, the two select commands can list their
    ''' columns in different orders and still fill the same typed columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        ' "Table" is the name the adapter gives the first result set of a query, and this mapping
        ' keys on it.
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "vueAccountEmployeeWithBillingRate"
        tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
        tableMapping.ColumnMappings.Add("Password", "Password")
        tableMapping.ColumnMappings.Add("Prefix", "Prefix")
        tableMapping.ColumnMappings.Add("FirstName", "FirstName")
        tableMapping.ColumnMappings.Add("LastName", "LastName")
        tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
        tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
        tableMapping.ColumnMappings.Add("AccountId", "AccountId")
        tableMapping.ColumnMappings.Add("AccountDepartmentId", "AccountDepartmentId")
        tableMapping.ColumnMappings.Add("AccountRoleId", "AccountRoleId")
        tableMapping.ColumnMappings.Add("AccountLocationId", "AccountLocationId")
        tableMapping.ColumnMappings.Add("Notes", "Notes")
        tableMapping.ColumnMappings.Add("AddressLine1", "AddressLine1")
        tableMapping.ColumnMappings.Add("AddressLine2", "AddressLine2")
        tableMapping.ColumnMappings.Add("State", "State")
        tableMapping.ColumnMappings.Add("City", "City")
        tableMapping.ColumnMappings.Add("Zip", "Zip")
        tableMapping.ColumnMappings.Add("CountryId", "CountryId")
        tableMapping.ColumnMappings.Add("HomePhoneNo", "HomePhoneNo")
        tableMapping.ColumnMappings.Add("WorkPhoneNo", "WorkPhoneNo")
        tableMapping.ColumnMappings.Add("MobilePhoneNo", "MobilePhoneNo")
        tableMapping.ColumnMappings.Add("TimeEntryApprovalPathId", "TimeEntryApprovalPathId")
        tableMapping.ColumnMappings.Add("BillingRateStateDate", "BillingRateStateDate")
        tableMapping.ColumnMappings.Add("BillingTypeId", "BillingTypeId")
        tableMapping.ColumnMappings.Add("StartDate", "StartDate")
        tableMapping.ColumnMappings.Add("TerminationDate", "TerminationDate")
        tableMapping.ColumnMappings.Add("StatusId", "StatusId")
        tableMapping.ColumnMappings.Add("IsDeleted", "IsDeleted")
        tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
        tableMapping.ColumnMappings.Add("DefaultProjectId", "DefaultProjectId")
        tableMapping.ColumnMappings.Add("TimeZoneId", "TimeZoneId")
        tableMapping.ColumnMappings.Add("DefaultEmployee", "DefaultEmployee")
        tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
        tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
        tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
        tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
        tableMapping.ColumnMappings.Add("AllowedAccessFromIP", "AllowedAccessFromIP")
        tableMapping.ColumnMappings.Add("ExternalUserClientId", "ExternalUserClientId")
        tableMapping.ColumnMappings.Add("EmployeeTypeId", "EmployeeTypeId")
        tableMapping.ColumnMappings.Add("Username", "Username")
        tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
        tableMapping.ColumnMappings.Add("SystemBillingRateTypeId", "SystemBillingRateTypeId")
        tableMapping.ColumnMappings.Add("BillingRate", "BillingRate")
        tableMapping.ColumnMappings.Add("EmployeeRate", "EmployeeRate")
        tableMapping.ColumnMappings.Add("AccountBillingRateId", "AccountBillingRateId")
        tableMapping.ColumnMappings.Add("AccountWorkTypeId", "AccountWorkTypeId")
        tableMapping.ColumnMappings.Add("BillingRateStartDate", "BillingRateStartDate")
        tableMapping.ColumnMappings.Add("BillingRateEndDate", "BillingRateEndDate")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    ''' <summary>
    ''' Only creates the connection object and sets its string, without opening it. The adapter's
    ''' Fill opens a closed connection for the query and closes it again afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
    End Sub

    ''' <summary>
    ''' The VB array bound of 1 makes two slots, indexes 0 and 1. Both commands take the current
    ''' Connection, which triggers InitConnection when none exists yet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT AccountEmployeeId, Password, Prefix, FirstName, LastName, MiddleName, EMa" & _
            "ilAddress, AccountId, AccountDepartmentId, AccountRoleId, AccountLocationId, Not" & _
            "es, AddressLine1, AddressLine2, State, City, Zip, CountryId, HomePhoneNo, WorkP" & _
            "honeNo, MobilePhoneNo, TimeEntryApprovalPathId, BillingRateStateDate, BillingTy" & _
            "peId, StartDate, TerminationDate, StatusId, IsDeleted, IsDisabled, DefaultProje" & _
            "ctId, TimeZoneId, DefaultEmployee, CreatedOn, CreatedByEmployeeId, ModifiedOn, " & _
            "ModifiedByEmployeeId, AllowedAccessFromIP, ExternalUserClientId, EmployeeTypeId" & _
            ", Username, EmployeeCode, SystemBillingRateTypeId, BillingRate, EmployeeRate, Ac" & _
            "countBillingRateId, AccountWorkTypeId, BillingRateStartDate, BillingRateEndDate " & _
            "FROM vueAccountEmployeeWithBillingRate"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(1).Connection = Me.Connection
        ' Both conditions must match, so a call returns only the rate rows for one employee and
        ' work type pairing. For example, employee 7 with work type 3 yields the view rows where
        ' AccountEmployeeId is 7 and AccountWorkTypeId is 3.
        Me._commandCollection(1).CommandText = "SELECT AccountBillingRateId, AccountDepartmentId, AccountEmployeeId, AccountId, A" & _
            "ccountLocationId, AccountRoleId, AccountWorkTypeId, AddressLine1, AddressLine2, " & _
            "AllowedAccessFromIP, BillingRate, BillingRateEndDate, BillingRateStartDate, Bill" & _
            "ingRateStateDate, BillingTypeId, City, CountryId, CreatedByEmployeeId, CreatedOn" & _
            ", DefaultEmployee, DefaultProjectId, EMailAddress, EmployeeCode, EmployeeRate, E" & _
            "mployeeTypeId, ExternalUserClientId, FirstName, HomePhoneNo, IsDeleted, IsDisabl" & _
            "ed, LastName, MiddleName, MobilePhoneNo, ModifiedByEmployeeId, ModifiedOn, Notes" & _
            ", Password, Prefix, StartDate, State, StatusId, SystemBillingRateTypeId, Termina" & _
            "tionDate, TimeEntryApprovalPathId, TimeZoneId, Username, WorkPhoneNo, Zip FROM v" & _
            "ueAccountEmployeeWithBillingRate WHERE (AccountEmployeeId = @AccountEmployeeId) " & _
            "AND (AccountWorkTypeId = @AccountWorkTypeId)"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        ' A four-byte int input parameter tied to the AccountEmployeeId source column. It is
        ' created with no value here, and GetDataByAccountEmployeeId sets the value on each call.
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkTypeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkTypeId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    ''' <summary>
    ''' Runs the unfiltered query into the caller's table and returns the number of rows the adapter
    ''' added or refreshed. For example, a table holding 10 rows filled from a 4-row result ends
    ''' with those 4 rows when ClearBeforeFill is True; otherwise the 4 rows are merged into the
    ''' existing 10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable) As Integer
        ' The select command is reassigned on every call because GetDataByAccountEmployeeId leaves
        ' the filtered command on the shared adapter.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns a new table holding the whole view. The table starts empty, so ClearBeforeFill has
    ''' no effect, and the row count from Fill is discarded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable = New TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    ''' <summary>
    ''' Runs the filtered command into a new table for one employee id and an optional work type id.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Overloads Overridable Function GetDataByAccountEmployeeId(ByVal AccountEmployeeId As Integer, ByVal AccountWorkTypeId As Global.System.Nullable(Of Integer)) As TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        ' Parameters are addressed by position, so indexes 0 and 1 must stay in the order
        ' InitCommandCollection adds @AccountEmployeeId and @AccountWorkTypeId.
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId, Integer)
        ' A work type without a value is sent as DBNull instead of being left at its previous
        ' value, so no value from an earlier call carries over to this one.
        If (AccountWorkTypeId.HasValue = True) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountWorkTypeId.Value, Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable = New TimeLiveDataSet.vueAccountEmployeeWithBillingRateDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

#End Region

End Class
End Namespace

Namespace TimeLiveDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class vueAccountProjectForProjectSummaryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Shared adapter for this class. After GetProjectsByAccountID runs, it holds that method's
        ''' per-call command until Fill or GetData reassigns the prepared one.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds a single prepared command that reads every column of the project summary view.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so refilling a table replaces its project rows.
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
                ' The per-call command in GetProjectsByAccountID also takes its connection from
                ' this getter, so it follows whatever connection is current at call time.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Assigned first so that a command array built lazily during the loop below picks
                ' up the new connection.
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
                ' The command built by GetProjectsByAccountID is not in this array. It reads
                ' Connection afresh on each call, though, so a changed connection still reaches
                ' it.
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
        
        ''' <summary>
        ''' Maps the result set to vueAccountProjectForProjectSummary. Because the queries use
        ''' select *, whatever columns the view returns are matched against this list by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vueAccountProjectForProjectSummary"
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountProjectTypeId", "AccountProjectTypeId")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("ProjectBillingTypeId", "ProjectBillingTypeId")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("ProjectDescription", "ProjectDescription")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("AccountMilestoneId", "AccountMilestoneId")
            tableMapping.ColumnMappings.Add("Deadline", "Deadline")
            tableMapping.ColumnMappings.Add("LeaderEmployeeId", "LeaderEmployeeId")
            tableMapping.ColumnMappings.Add("ProjectManagerEmployeeId", "ProjectManagerEmployeeId")
            tableMapping.ColumnMappings.Add("EstimatedTime", "EstimatedTime")
            tableMapping.ColumnMappings.Add("EstimatedDuration", "EstimatedDuration")
            tableMapping.ColumnMappings.Add("EstimatedDurationUnit", "EstimatedDurationUnit")
            tableMapping.ColumnMappings.Add("ProjectCode", "ProjectCode")
            tableMapping.ColumnMappings.Add("DefaultBillingRate", "DefaultBillingRate")
            tableMapping.ColumnMappings.Add("IsActive", "IsActive")
            tableMapping.ColumnMappings.Add("ProjectStatusId", "ProjectStatusId")
            tableMapping.ColumnMappings.Add("AccountPriorityId", "AccountPriorityId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalTypeId", "TimeSheetApprovalTypeId")
            tableMapping.ColumnMappings.Add("ExpenseApprovalTypeId", "ExpenseApprovalTypeId")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("ProjectBillingRateTypeId", "ProjectBillingRateTypeId")
            tableMapping.ColumnMappings.Add("AccountPartyContactId", "AccountPartyContactId")
            tableMapping.ColumnMappings.Add("AccountPartyDepartmentId", "AccountPartyDepartmentId")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("IsTemplate", "IsTemplate")
            tableMapping.ColumnMappings.Add("IsProject", "IsProject")
            tableMapping.ColumnMappings.Add("AccountProjectTemplateId", "AccountProjectTemplateId")
            tableMapping.ColumnMappings.Add("PartyName", "PartyName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Uses the same configuration entry as the employee adapter. Nothing is opened until a
            ' Fill runs.
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array bound of 0 gives exactly one slot, index 0, which both Fill and GetData
            ' use.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' select * ties the result columns to the view's current definition. They reach the
            ' typed table through the name-based mapping above.
            Me._commandCollection(0).CommandText = "select * from vueAccountProjectForProjectSummary"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the whole view into the caller's table, honouring ClearBeforeFill, and returns the
        ''' number of rows the adapter added or refreshed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable) As Integer
            ' Reassignment is needed because GetProjectsByAccountID replaces the adapter's
            ' SelectCommand with its own per-call command.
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable
            ' Resets the shared command for the same reason as Fill, then fills a new empty table
            ' and returns it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable = New TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        Public Function GetProjectsByAccountID(ByVal AccountId As Integer, ByVal AccountProjectID As Integer) As TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable
            ' The command starts with empty text and the current Connection. Its text is assigned
            ' below, once all clauses have been appended and before Fill runs.
            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sqlStatment As String = "SELECT     * " & _
                            "from vueAccountProjectForProjectSummary  where "
            sqlStatment &= " (AccountId = @AccountId) "
            Me.Adapter.SelectCommand.Parameters.Add("@AccountId", Data.SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountId").Value = AccountId
            ' 0 is the only value that skips the project filter; any other id, negative ones
            ' included, adds the clause and its parameter.
            If AccountProjectID <> 0 Then
                sqlStatment &= "  and  (AccountProjectID = @AccountProjectID)  "
                Me.Adapter.SelectCommand.Parameters.Add("@AccountProjectID", Data.SqlDbType.Int)
                Me.Adapter.SelectCommand.Parameters("@AccountProjectID").Value = AccountProjectID
            End If
            ' Setting the text after the parameters is fine because the SQL refers to them by
            ' name, not by position.
            Me.Adapter.SelectCommand.CommandText = sqlStatment
            Dim dataTable As TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable = New TimeLiveDataSet.vueAccountProjectForProjectSummaryDataTable()
            ' Fills a fresh table, so ClearBeforeFill is not consulted. The adapter keeps this
            ' command until another query method replaces it.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
