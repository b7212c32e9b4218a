' Three table adapter components run fixed SQL queries against the LiveConnectionString database
' and load the results into typed tables of the AccountEmployeeTimeEntry dataset. Each adapter
' builds its SqlDataAdapter, SqlConnection and one-element command array lazily, on first read of
' the matching property. Each fetch method follows the same path: it assigns command 0 as the
' select command, binds its Nullable arguments as values or DBNull, and lets the adapter fill a
' typed table. The first two adapters select by approver id, one giving per-period time summaries
' and the other a distinct list of employees. The third totals a task's submitted hours outside
' one period. Nothing is shared between instances, but within one instance the command and its
' parameter values persist from call to call.
Option Strict Off
Option Explicit On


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
    Public Class vueTimesheetSummaryPendingForApprovalTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built by the Adapter getter with a table mapping only; it receives a SelectCommand each
        ''' time GetDataByApprovalEntries runs, because InitAdapter never assigns one.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter creates it from configuration or the
        ''' Connection setter supplies another SqlConnection; every command in this class is bound
        ''' to it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the prepared queries, built once by InitCommandCollection. It has exactly one
        ''' entry, and index 0 is the only query this class runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Component's constructor runs first; none of the lazily built members exist yet when
            ' it returns.
            MyBase.New
            ' Fill clears the target table unless this is later set to False.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter and its table mappings are created on first access. A component that
                ' never queries never builds them.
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
                ' Once created, the connection is cached in the field, so the configuration lookup
                ' happens at most once per adapter instance unless the setter replaces it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned first. Reading CommandCollection below may build the
                ' commands lazily, and that build takes Me.Connection, so it picks up this new
                ' value.
                Me._connection = value
                ' Reading Adapter here builds the adapter if it does not exist yet. InitAdapter
                ' sets no insert, delete or update command, so these three checks find Nothing
                ' unless such a command was attached by other means.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select command is one of the CommandCollection entries, so this loop moves
                ' it to the new connection. The adapter's own SelectCommand is not touched
                ' separately.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Empty slots are skipped instead of dereferenced. With the single command
                    ' built by InitCommandCollection, the loop runs once.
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
                ' Built on first read and reused afterwards, so each fetch works on the same
                ' SqlCommand object. Parameter values set by one call remain on it until the next
                ' call overwrites them.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' GetDataByApprovalEntries always fills a table it has just created, so this flag does not
        ''' change what that method returns.
        ''' </summary>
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
            ' Created without any commands; the select command is attached by the fetch method
            ' immediately before each Fill.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Fill names the first result set "Table". This mapping routes it to the typed table,
            ' and each SQL alias must match a column name listed here. Renaming an alias in the
            ' query means changing this mapping too.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' The mapping pairs source name "Table" with the typed table named here. Each column
            ' pair below uses identical names, so a value passes through only when the query alias
            ' is spelled exactly the same.
            tableMapping.DataSetTable = "vueTimesheetSummaryPendingForApproval"
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryPeriodId", "AccountEmployeeTimeEntryPeriodId")
            tableMapping.ColumnMappings.Add("TimeEntryAccountEmployeeId", "TimeEntryAccountEmployeeId")
            tableMapping.ColumnMappings.Add("TimeEntryStartDate", "TimeEntryStartDate")
            tableMapping.ColumnMappings.Add("TimeEntryEndDate", "TimeEntryEndDate")
            tableMapping.ColumnMappings.Add("TimeEntryViewType", "TimeEntryViewType")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("TotalMinutes", "TotalMinutes")
            tableMapping.ColumnMappings.Add("TimeEntryDate", "TimeEntryDate")
            tableMapping.ColumnMappings.Add("BillableTotalMinutes", "BillableTotalMinutes")
            tableMapping.ColumnMappings.Add("NonBillableTotalMinutes", "NonBillableTotalMinutes")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("Percentage", "Percentage")
            tableMapping.ColumnMappings.Add("SystemApproverTypeId", "SystemApproverTypeId")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is created closed; Fill opens it for the query and closes it again
            ' afterwards.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read on first use, not at construction. If the
            ' LiveConnectionString entry is absent from configuration, the lookup returns Nothing
            ' and this line throws.
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A single-element array holds the one query. Index 0 is used by every fetch method.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            ' Index 0 gets a fresh SqlCommand; nothing else in this class ever writes to the
            ' array.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Me.Connection here can trigger InitConnection, so building the commands also
            ' builds the connection if no connection was set earlier.
            Me._commandCollection(0).Connection = Me.Connection
            ' TotalMinutes adds whole hours times 60 to the minute part of each TotalTime, so
            ' seconds are dropped. For example, entries of 02:45:30 and 01:10:59 give 165 + 70 =
            ' 235 minutes.
            Me._commandCollection(0).CommandText = "SELECT     vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodI"& _ 
                "d, vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   vueTimesheetSummaryPendingForApproval.TimeEntryStartDate, vueTimesheetSummaryP"& _ 
                "endingForApproval.TimeEntryEndDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   vueTimesheetSummaryPendingForApproval.TimeEntryViewType, vueTimesheetSummaryPen"& _ 
                "dingForApproval.EmployeeName, SUM(DATEPART(hh, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   AccountEmployeeTimeEntry.TotalTime) * 60 + DATEPART(n, AccountEmployeeTimeEntry"& _ 
                ".TotalTime)) AS TotalMinutes, MAX(AccountEmployeeTimeEntry.TimeEntryDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "    AS TimeEntryDate, SUM(CASE WHEN dbo.AccountProjectTask.IsBillable = 1 THEN DATE"& _ 
                "PART(hh, dbo.AccountEmployeeTimeEntry.TotalTime) * 60 + DATEPART(n, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   dbo.AccountEmployeeTimeEntry.TotalTime) ELSE 0 END) AS BillableTotalMinutes, SU"& _ 
                "M(CASE WHEN dbo.AccountProjectTask.IsBillable = 0 THEN DATEPART(hh, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   dbo.AccountEmployeeTimeEntry.TotalTime) * 60 + DATEPART(n, dbo.AccountEmployeeT"& _ 
                "imeEntry.TotalTime) WHEN dbo.AccountProjectTask.IsBillable IS NULL "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   THEN DATEPART(hh, dbo.AccountEmployeeTimeEntry.TotalTime) * 60 + DATEPART(n, db"& _ 
                "o.AccountEmployeeTimeEntry.TotalTime) ELSE 0 END) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   AS NonBillableTotalMinutes, vueTimesheetSummaryPendingForApproval.EMailAddress, "& _ 
                "MAX(vueTimesheetSummaryPendingForApproval.AccountProjectId) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   AS AccountProjectId, SUM(AccountEmployeeTimeEntry.Percentage) AS Percentage, vu"& _ 
                "eTimesheetSummaryPendingForApproval.SystemApproverTypeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueTimesheetSummaryPendingForApproval INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountEmployeeTimeEntry ON vueTimesheetSummaryP"& _ 
                "endingForApproval.TimeEntryAccountEmployeeId = AccountEmployeeTimeEntry.Account"& _ 
                "EmployeeId AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueTimesheetSummaryPendingForApproval.AccountEm"& _ 
                "ployeeTimeEntryPeriodId = AccountEmployeeTimeEntry.AccountEmployeeTimeEntryPerio"& _ 
                "dId AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueTimesheetSummaryPendingForApproval.AccountEm"& _ 
                "ployeeTimeEntryApprovalProjectId = AccountEmployeeTimeEntry.AccountEmployeeTimeE"& _ 
                "ntryApprovalProjectId LEFT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountProje"& _ 
                "ctTask ON AccountEmployeeTimeEntry.AccountProjectTaskId = AccountProjectTask.Acc"& _ 
                "ountProjectTaskId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE     (vueTimesheetSummaryPendingForApproval.ApproverEmployeeId = @AccountEm"& _ 
                "ployeeId) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (vueTimesheetSummaryPendingForApproval.Appr"& _ 
                "ovalPathSequence = 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueTimesheetSummaryPendingF"& _ 
                "orApproval.ApprovalPathSequence = 2 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueT"& _ 
                "imesheetSummaryPendingForApproval.ApprovalPathSequence = 3 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = 4 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = 5) AND (vueTimesh"& _ 
                "eetSummaryPendingForApproval.Submitted = 1) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (vueTimesheetSummaryPendingF"& _ 
                "orApproval.Approved = 0) AND (vueTimesheetSummaryPendingForApproval.Rejected IS "& _ 
                "NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueTimesheetSummaryPendingForApproval.Rejected"& _ 
                " = 0) AND (vueTimesheetSummaryPendingForApproval.IsDisabled <> 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY vueTim"& _ 
                "esheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId, vueTimesheetSu"& _ 
                "mmaryPendingForApproval.TimeEntryAccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   vueTimesheetSummaryPendingForApproval.TimeEntryStartDate, vueTimesheetSummaryP"& _ 
                "endingForApproval.TimeEntryEndDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   vueTimesheetSummaryPendingForApproval.TimeEntryViewTy"& _ 
                "pe, vueTimesheetSummaryPendingForApproval.EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   vueTimesheetSummaryPendingForApproval.EMailAddress, vueTimesheetSummaryPendingF"& _ 
                "orApproval.SystemApproverTypeId"
            ' The text is sent as a parameterized batch, with @AccountEmployeeId bound from the
            ' parameter below. The inner join ties view rows to time entries on employee, period
            ' and approval project, so a pending period with no matching entry yields no row. The
            ' left outer join keeps entries whose task row is missing. Only ApprovalPathSequence
            ' values 1 through 5 pass, with Submitted = 1, Approved = 0 and Rejected NULL or 0. A
            ' row whose IsDisabled is NULL fails IsDisabled <> 1 and is left out.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The parameter is named @AccountEmployeeId but is compared with the approver's id,
            ' not with the id of the employee who booked the time.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApproverEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetDataByApprovalEntries(ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueTimesheetSummaryPendingForApprovalDataTable
            ' The select command is assigned on every call because InitAdapter never sets it;
            ' CommandCollection builds the command and its parameter the first time it is read.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing argument is sent as DBNull. ApproverEmployeeId = NULL is never true, so
            ' the result is an empty table rather than every approver's rows.
            If (AccountEmployeeId.HasValue = true) Then
                ' The Integer fills the Int parameter of size 4 declared in InitCommandCollection.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Each row is one group of period, employee, dates, view type, name, e-mail and
            ' approver type. Within a group, TimeEntryDate is the latest entry date and
            ' AccountProjectId is the largest project id, so a group that spans several projects
            ' reports just one. An entry whose task is missing has IsBillable NULL and counts as
            ' non-billable. For example, a 60-minute billable entry plus a 30-minute entry with no
            ' task gives BillableTotalMinutes 60 and NonBillableTotalMinutes 30.
            Dim dataTable As AccountEmployeeTimeEntry.vueTimesheetSummaryPendingForApprovalDataTable = New AccountEmployeeTimeEntry.vueTimesheetSummaryPendingForApprovalDataTable()
            ' Fill uses the "Table" mapping from InitAdapter to place each aliased column. Any SQL
            ' or connection error escapes from here to the caller.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueTimesheetSummaryPendingForApprovalOnlyEmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Same lazily built adapter as in the first class. Its SelectCommand is assigned by
        ''' GetDataByApproverEmployeeId before every fill.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created from configuration on first read of Connection unless a caller sets one first;
        ''' the single command in this class uses it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds exactly one command, built on first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' GetDataByApproverEmployeeId always returns a new table, so this default does not
            ' affect its result.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' InitAdapter runs at most once per instance, because the field stays set
                ' afterwards.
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
                ' Reads the configuration string only when no connection exists yet. After a set,
                ' the getter returns the supplied object unchanged.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                ' Reading Adapter builds the adapter if needed. InitAdapter configures no insert,
                ' delete or update command, so these branches are skipped unless one was added
                ' another way.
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
                    ' Each non-empty slot is moved to the new connection. Here that is only the
                    ' select command at index 0.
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
                ' Every caller receives the same array and the same command object, so parameter
                ' values carry over between calls on one instance.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' This flag is not read by the fetch method of this class, which always creates its own
        ''' table.
        ''' </summary>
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
            ' The adapter starts with no select command; the fetch method attaches command 0
            ' before each Fill.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Only three columns are mapped, matching the three selected names in the query below.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' The three column mappings depend on the query aliases. AccountEmployeeId comes from
            ' the alias on TimeEntryAccountEmployeeId, so dropping that alias would leave the
            ' column unmapped.
            tableMapping.DataSetTable = "vueTimesheetSummaryPendingForApprovalOnlyEmployees"
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("EmployeeNameWithCode", "EmployeeNameWithCode")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Reads the same LiveConnectionString entry as the other adapters in this namespace. A
            ' missing entry makes this line throw on first use.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The command is bound through the Connection getter, so building it also creates the
            ' connection if none was set.
            Me._commandCollection(0).Connection = Me.Connection
            ' GROUP BY collapses an employee's many pending timesheets into one row. Callers get
            ' each employee once, ordered by EmployeeName.
            Me._commandCollection(0).CommandText = "SELECT     EmployeeName, TimeEntryAccountEmployeeId AS AccountEmployeeId, EmployeeNa"& _ 
                "meWithCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueTimesheetSummaryPendingForApprovalOnlyEmployees"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Approver"& _ 
                "EmployeeId = @ApproverEmployeeId) AND (Submitted = 1) AND (Approved = 0) AND (Re"& _ 
                "jected IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Rejected = 0) AND (IsDisabled IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsDi"& _ 
                "sabled = 0) AND (IsDeleted IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsDeleted = 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"G"& _ 
                "ROUP BY EmployeeName, TimeEntryAccountEmployeeId, EmployeeNameWithCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY EmployeeName"
            ' Filters are Submitted = 1, Approved = 0 and Rejected NULL or 0. IsDisabled and
            ' IsDeleted may each be NULL or 0, unlike the first query, which drops rows whose
            ' IsDisabled is NULL. If the same employee appears with two different
            ' EmployeeNameWithCode values, the grouping keeps two rows. Rows with equal
            ' EmployeeName come back in no guaranteed order.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The Int parameter matches the Integer argument of GetDataByApproverEmployeeId. Its
            ' source column matters only when an adapter pulls values from rows during an update,
            ' and no update happens here.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApproverEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApproverEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetDataByApproverEmployeeId(ByVal ApproverEmployeeId As Global.System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueTimesheetSummaryPendingForApprovalOnlyEmployeesDataTable
            ' The select command must be reassigned before filling, because the adapter never
            ' keeps it from InitAdapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With no value, the comparison is against NULL and the table comes back empty.
            If (ApproverEmployeeId.HasValue = true) Then
                ' For example, passing approver id 12 binds the Int value 12, and the query
                ' returns each employee with a pending timesheet for approver 12.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ApproverEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' A new typed table is filled each time, so earlier results are never mixed into the
            ' returned table.
            Dim dataTable As AccountEmployeeTimeEntry.vueTimesheetSummaryPendingForApprovalOnlyEmployeesDataTable = New AccountEmployeeTimeEntry.vueTimesheetSummaryPendingForApprovalOnlyEmployeesDataTable()
            ' Fill opens the closed connection, reads all rows, closes it again and maps the three
            ' columns by name.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTimeEntryForEstimatedHoursTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Lazily created adapter that both Fill and GetData share; each assigns its SelectCommand
        ''' before filling.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Set on first read of Connection from configuration, or replaced through the Connection
        ''' setter.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' One-element command array; the query at index 0 takes two positional parameters.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read by Fill, which clears the caller's table first when this is True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With the default of True, each Fill call replaces the caller's rows instead of
            ' adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter, with its four-column mapping, is built the first time either fetch
                ' method runs.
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
                ' The configuration is read only while the field is Nothing, so later reads reuse
                ' the same connection object.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                ' Reading Adapter builds the adapter if it is missing. Because InitAdapter assigns
                ' no insert, delete or update command, these checks normally find Nothing.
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
                    ' Moves the query at index 0 to the new connection; empty slots are skipped.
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
                ' The built array is cached, so Fill and GetData both bind values on the same
                ' SqlCommand.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Only Fill consults this flag; GetData ignores it.
        ''' </summary>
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
            ' Created with no commands; Fill and GetData set the select command themselves.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' The column names here must match the aliases in the query: TotalHours is the SUM
            ' alias.
            tableMapping.SourceTable = "Table"
            ' The mapping targets the typed table of this name, and each pair keeps the query's
            ' column name unchanged.
            tableMapping.DataSetTable = "vueAccountEmployeeTimeEntryForEstimatedHours"
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("TotalHours", "TotalHours")
            tableMapping.ColumnMappings.Add("EstimatedTimeSpent", "EstimatedTimeSpent")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Same configuration entry as the other adapters; the string is read on first use, not
            ' in the constructor.
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Me.Connection here may create the connection through InitConnection if none
            ' was assigned earlier.
            Me._commandCollection(0).Connection = Me.Connection
            ' TotalHours sums Hours over submitted, non-time-off entries for one task in every
            ' period except @PeriodId. For example, entries of 3 and 4.5 in other periods plus 2
            ' in the excluded period give 7.5.
            Me._commandCollection(0).CommandText = "SELECT        AccountProjectTaskId, SUM(Hours) AS TotalHours, EstimatedTimeSpen"& _ 
                "t, TaskName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            vueAccountEmployeeTimeEntry"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE      "& _ 
                "  (Submitted = 1) AND (IsTimeOff <> 1) AND (AccountProjectTaskId = @AccountProjec"& _ 
                "tTaskId) AND (AccountEmployeeTimeEntryPeriodId <> @PeriodId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP B"& _ 
                "Y AccountProjectTaskId, EstimatedTimeSpent, TaskName"
            ' Rows with IsTimeOff NULL fail IsTimeOff <> 1 and are left out, as are entries whose
            ' period id is NULL. Grouping also on EstimatedTimeSpent and TaskName gives one row
            ' per task only while the view reports the same estimate and name on all of that
            ' task's rows; otherwise each distinct pair gives its own row.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are set by position elsewhere: index 0 is the task id and index 1 is the
            ' period. The Add calls must keep this order.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @PeriodId is a UniqueIdentifier of 16 bytes, bound from a Guid. When either argument
            ' is Nothing, DBNull makes the equality or the <> test unknown for every row, so no
            ' rows return.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryForEstimatedHoursDataTable, ByVal AccountProjectTaskId As Global.System.Nullable(Of Long), ByVal PeriodId As Global.System.Nullable(Of Global.System.Guid)) As Integer
            ' Fill and GetData share the same command, so parameter values from one call persist
            ' until the next call overwrites them.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Long maps to the BigInt parameter at index 0. For example, task 42 and some period
            ' Guid return at most one row for task 42 while its estimate and name are uniform.
            If (AccountProjectTaskId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The period Guid goes to index 1; callers pass Nothing only to get an empty result.
            If (PeriodId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PeriodId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' ClearBeforeFill is true by default. When it is set to False, the new rows are added
            ' to whatever the table already holds.
            If (Me.ClearBeforeFill = true) Then
                ' Clear removes the rows of the passed table but keeps its columns.
                dataTable.Clear
            End If
            ' The return value is the number of rows the adapter added, which is zero when nothing
            ' matched.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Note that Fill fills the caller's table in place; the table itself is not returned.
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal AccountProjectTaskId As Global.System.Nullable(Of Long), ByVal PeriodId As Global.System.Nullable(Of Global.System.Guid)) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryForEstimatedHoursDataTable
            ' Same command and parameter binding as Fill, so the two methods differ only in who
            ' supplies the table.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AccountProjectTaskId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (PeriodId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PeriodId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' GetData always fills a fresh table, so ClearBeforeFill has no effect here.
            Dim dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryForEstimatedHoursDataTable = New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryForEstimatedHoursDataTable()
            ' Fill opens the closed connection for the query and closes it afterwards. Any SQL
            ' error reaches the caller before a table is returned.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
