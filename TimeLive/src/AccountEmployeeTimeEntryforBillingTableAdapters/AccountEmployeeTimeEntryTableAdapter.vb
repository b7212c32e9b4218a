' Maps the AccountEmployeeTimeEntry table to a typed data table and back. Reads use four fixed
' SELECT commands: each query method makes its command the adapter's SelectCommand, writes the
' arguments onto that command's parameters and fills a newly created table. Writes take two paths.
' The Update overloads that take a table, rows or a data set let the SqlDataAdapter pick the
' Insert, Update or Delete command by row state and read the values from the rows. Insert, Delete
' and the Update overload with column arguments set the same command parameters by index and
' execute them directly. A fifth command resets the billed flag and the timesheet link for one
' project task and date range, and the adapter, connection and command array are built on first
' use in whatever order they are first touched.
Namespace AccountEmployeeTimeEntryforBillingTableAdapters
    
    ''' <summary>
    ''' Reads and writes AccountEmployeeTimeEntry rows. All commands share one lazily created
    ''' SqlConnection, and an instance keeps parameter values and the current SelectCommand between
    ''' calls.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountEmployeeTimeEntryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the adapter whose Insert, Update and Delete commands serve every write path, and
        ''' whose SelectCommand each query method replaces. It stays Nothing until the Adapter
        ''' getter first runs InitAdapter.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter runs InitConnection or a caller assigns
        ''' through the setter. Every command created afterwards copies this reference when it is
        ''' built.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Indexes 0 to 4 are fixed, as set in InitCommandCollection, and the query methods rely on
        ''' them.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. The constructor sets it to true, and only the
        ''' property reads or writes it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Creating an instance opens no connection and builds no commands. The adapter, the
        ''' connection and the command array are each built on first use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Runs Component's constructor before any member of this class is touched.
            MyBase.New
            ' Goes through the property rather than the field. The value is only stored here, and
            ' nothing is built.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Private, so code outside the class, subclasses included, reaches the adapter only
        ''' through the query, Insert, Update and Delete methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Created on first use. InitAdapter reads Connection, so the first access also
                ' builds the connection when none has been set.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                ' After the first call this always returns the same adapter. A SelectCommand set
                ' by one query method therefore stays on it until the next query method replaces
                ' it.
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code in the same assembly can read the connection or replace it. For example,
        ''' it can open the connection once and run several Insert, Update or Delete calls on it,
        ''' which then leave it open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Built lazily from configuration unless a caller has already set a connection
                ' through the setter.
                If (Me._connection Is Nothing) Then
                    ' InitConnection assigns the field, so the getter builds at most one
                    ' connection per instance. After that, only the setter can change which
                    ' connection is returned.
                    Me.InitConnection
                End If
                ' Returns the same object on every call until the setter stores a different one.
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter is read. Reading Adapter below may run
                ' InitAdapter, which reads Connection. Because the field already holds value, that
                ' read returns value and does not build a second connection from configuration.
                Me._connection = value
                ' Reading Adapter builds it if needed, so after this setter runs, all three
                ' adapter commands exist and use value.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    ' Without this assignment, rows saved through Update and calls to Insert would
                    ' keep running on the connection the command received in InitAdapter, not on
                    ' value.
                    Me.Adapter.InsertCommand.Connection = value
                End If
                ' Each adapter command is checked for Nothing on its own, so a missing command is
                ' skipped rather than throwing. InitAdapter sets all three commands.
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    ' DeleteCommand serves both the Delete method and Update for rows marked
                    ' Deleted, so both paths now use value.
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    ' UpdateCommand serves the row-based Update overloads and the Update overload
                    ' that takes column values, so both move to value together.
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the command array from index 0 up to its length, which
                ' InitCommandCollection makes five.
                Dim i As Integer = 0
                ' Each command in CommandCollection took the connection that existed when it was
                ' created. This loop moves every one to the new connection, so all queries and
                ' updates share it. Reading CommandCollection here also creates the commands if
                ' they do not exist yet.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' The CType only restates the element's declared type. The assignment is
                        ' what moves this query or the bulk update to value.
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    ' Advances to the next slot. The loop ends once every index below Length has
                    ' been visited.
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a subclass can reach the five commands and their parameters. The index of
        ''' each command is fixed by InitCommandCollection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built lazily. Each command takes the connection current at that moment, and the
                ' Connection setter moves them all later if it changes.
                If (Me._commandCollection Is Nothing) Then
                    ' InitCommandCollection reads Me.Connection for each command, so this first
                    ' access can also build the connection.
                    Me.InitCommandCollection
                End If
                ' Returns the array itself, not a copy, so parameter values set by one method
                ' remain visible through it afterwards.
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Public switch stored per instance and set to true by the constructor. Each query method
        ''' in this class fills a table it has just created, so its result starts empty whichever
        ''' value is set here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                ' Returns whatever the constructor or a caller last stored.
                Return Me._clearBeforeFill
            End Get
            Set
                ' Only stores the flag. Setting it builds nothing and opens no connection.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the table mapping and the Delete, Insert and Update commands. It runs once per
        ''' instance, from the Adapter getter. Each command is bound to Connection as it stands at
        ''' that moment, and the Connection setter rebinds them later if the connection changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Assigned first, so the mapping and commands below attach to this adapter. Reading
            ' Me.Connection further down cannot reenter InitAdapter, because the Connection getter
            ' never reads Adapter.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' One mapping holds all 30 column mappings: the key plus the 29 columns the INSERT
            ' writes. Source and table column names are identical on every entry.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names the first result set "Table", and this mapping sends it to the
            ' AccountEmployeeTimeEntry table. Columns map by name, so the different column orders
            ' in the SELECT statements below do not matter.
            tableMapping.SourceTable = "Table"
            ' The typed table's name. The data set overload of Update passes the same string, so
            ' the two must stay equal.
            tableMapping.DataSetTable = "AccountEmployeeTimeEntry"
            ' The key column. DeleteCommand and UpdateCommand read its Original version through
            ' this mapping, while the INSERT does not write it at all.
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryId", "AccountEmployeeTimeEntryId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            ' TimeEntryDate is also the column that command 3 and command 4 compare with the
            ' inclusive start and end bounds.
            tableMapping.ColumnMappings.Add("TimeEntryDate", "TimeEntryDate")
            tableMapping.ColumnMappings.Add("StartTime", "StartTime")
            tableMapping.ColumnMappings.Add("EndTime", "EndTime")
            tableMapping.ColumnMappings.Add("TotalTime", "TotalTime")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            ' AccountProjectTaskId, together with AccountProjectId, selects the entries that
            ' command 3 returns and command 4 resets.
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            ' TimeSheetApprovalPathId goes through a TinyInt parameter in the Insert and Update
            ' commands, so its values lie in 0 to 255.
            tableMapping.ColumnMappings.Add("TimeSheetApprovalPathId", "TimeSheetApprovalPathId")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("TeamLeadApproved", "TeamLeadApproved")
            tableMapping.ColumnMappings.Add("ProjectManagerApproved", "ProjectManagerApproved")
            tableMapping.ColumnMappings.Add("AdministratorApproved", "AdministratorApproved")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("Rejected", "Rejected")
            ' BillingRate and EmployeeRate map to Money parameters in the write commands.
            tableMapping.ColumnMappings.Add("BillingRate", "BillingRate")
            tableMapping.ColumnMappings.Add("AccountPartyId", "AccountPartyId")
            tableMapping.ColumnMappings.Add("Submitted", "Submitted")
            tableMapping.ColumnMappings.Add("AccountWorkTypeId", "AccountWorkTypeId")
            tableMapping.ColumnMappings.Add("EmployeeRate", "EmployeeRate")
            tableMapping.ColumnMappings.Add("AccountCostCenterId", "AccountCostCenterId")
            tableMapping.ColumnMappings.Add("BillingRateCurrencyId", "BillingRateCurrencyId")
            tableMapping.ColumnMappings.Add("EmployeeRateCurrencyId", "EmployeeRateCurrencyId")
            ' The two exchange rate columns travel as Float, that is Double, unlike the Money
            ' rates.
            tableMapping.ColumnMappings.Add("BillingRateExchangeRate", "BillingRateExchangeRate")
            tableMapping.ColumnMappings.Add("EmployeeRateExchangeRate", "EmployeeRateExchangeRate")
            tableMapping.ColumnMappings.Add("AccountBaseCurrencyId", "AccountBaseCurrencyId")
            ' Billed is one of the two columns that command 4 overwrites in bulk.
            tableMapping.ColumnMappings.Add("Billed", "Billed")
            ' The Guid column that links an entry to a billing timesheet. Command 1 filters on it,
            ' and command 4 sets it to NULL.
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingTimesheetId", "AccountTimeExpenseBillingTimesheetId")
            ' Adding the mapping to TableMappings is what makes Fill and Update use it. Without
            ' it, the source table "Table" would not be matched to the typed table by this name.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Update runs this for rows in the Deleted state. The WHERE clause has no column other
            ' than the key, so no other field is compared before the row is removed.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Uses Me.Connection rather than the field, so the connection is built here if it does
            ' not exist yet.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountEmployeeTimeEntry] WHERE (([AccountEmployeeTimeEntryId] = @Or"& _ 
                "iginal_AccountEmployeeTimeEntryId))"
            ' Text means the string is sent as SQL, with the @ names bound to the parameters added
            ' below.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to the Original row version. A row whose key was edited in memory is still
            ' deleted by the id it was read with, not the edited one.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Update runs this for rows in the Added state. It reads each parameter from the row's
            ' Current version through the parameter's source column name.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Shares the connection given to DeleteCommand, because both read the same Connection
            ' property.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' No SELECT follows the INSERT. When rows are saved through Update, an added row's
            ' AccountEmployeeTimeEntryId in the DataTable is not read back from the database.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountEmployeeTimeEntry] ([AccountEmployeeId], [TimeEntryDate], [St"& _ 
                "artTime], [EndTime], [TotalTime], [AccountProjectId], [AccountProjectTaskId], [D"& _ 
                "escription], [TimeSheetApprovalPathId], [Approved], [TeamLeadApproved], [Project"& _ 
                "ManagerApproved], [AdministratorApproved], [CreatedOn], [ModifiedOn], [Rejected]"& _ 
                ", [BillingRate], [AccountPartyId], [Submitted], [AccountWorkTypeId], [EmployeeRa"& _ 
                "te], [AccountCostCenterId], [BillingRateCurrencyId], [EmployeeRateCurrencyId], ["& _ 
                "BillingRateExchangeRate], [EmployeeRateExchangeRate], [AccountBaseCurrencyId], ["& _ 
                "Billed], [AccountTimeExpenseBillingTimesheetId]) VALUES (@AccountEmployeeId, @Ti"& _ 
                "meEntryDate, @StartTime, @EndTime, @TotalTime, @AccountProjectId, @AccountProjec"& _ 
                "tTaskId, @Description, @TimeSheetApprovalPathId, @Approved, @TeamLeadApproved, @"& _ 
                "ProjectManagerApproved, @AdministratorApproved, @CreatedOn, @ModifiedOn, @Reject"& _ 
                "ed, @BillingRate, @AccountPartyId, @Submitted, @AccountWorkTypeId, @EmployeeRate"& _ 
                ", @AccountCostCenterId, @BillingRateCurrencyId, @EmployeeRateCurrencyId, @Billin"& _ 
                "gRateExchangeRate, @EmployeeRateExchangeRate, @AccountBaseCurrencyId, @Billed, @"& _ 
                "AccountTimeExpenseBillingTimesheetId)"
            ' Plain SQL text, like the delete.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert reads these parameters back by position, 0 to 28, in the order they are added
            ' here. Moving an Add call shifts every later index and binds values to the wrong
            ' columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SqlDbType.DateTime has a narrower range than .NET Date and rounds times to steps of
            ' about three milliseconds, so a stored value can differ slightly from the Date that
            ' was sent.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' StartTime and EndTime are sent as independent values. Nothing in this adapter checks
            ' them against each other or against TotalTime.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TotalTime is sent as a DateTime, like the start and end times, not as a TimeSpan.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Int parameter. The matching Insert argument is Nullable(Of Integer), and an empty
            ' value is sent as DBNull.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' AccountProjectTaskId is a BigInt, wider than the other ids, so callers pass a Long.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Size 0 lets SqlClient take the size from the string's length each time the value is
            ' sent.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TinyInt matches Byte, so any value in 0 to 255 fits.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalPathId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalPathId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Bit takes a Boolean: True is stored as 1 and False as 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TeamLeadApproved, ProjectManagerApproved and AdministratorApproved each have their
            ' own bit beside Approved. The adapter writes all four independently.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TeamLeadApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TeamLeadApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectManagerApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectManagerApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdministratorApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdministratorApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' CreatedOn and ModifiedOn are sent exactly as the row holds them. Nothing in this
            ' class stamps the current time.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Rejected is written independently of the approval bits.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Money keeps four digits after the decimal point.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingRate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPartyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPartyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' EmployeeRate is sent as Money, like BillingRate.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeRate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountCostCenterId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCostCenterId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingRateCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingRateCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeRateCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeRateCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Float is an eight-byte binary floating type, so a rate such as 0.1 is not held
            ' exactly, unlike the Money columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingRateExchangeRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingRateExchangeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeRateExchangeRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeRateExchangeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBaseCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBaseCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Billed is the flag that command 4 resets to 0 in bulk.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billed", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' A null timesheet id leaves the new entry unlinked to any billing timesheet.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingTimesheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingTimesheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Update runs this for rows in the Modified state. It reads the SET values from each
            ' row's Current version.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Bound to the same connection as the Insert and Delete commands.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The WHERE clause matches on the id alone, so every listed column is written from the
            ' row's current values, whatever the database holds at that moment.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountEmployeeTimeEntry] SET [AccountEmployeeId] = @AccountEmployeeId, ["& _ 
                "TimeEntryDate] = @TimeEntryDate, [StartTime] = @StartTime, [EndTime] = @EndTime,"& _ 
                " [TotalTime] = @TotalTime, [AccountProjectId] = @AccountProjectId, [AccountProje"& _ 
                "ctTaskId] = @AccountProjectTaskId, [Description] = @Description, [TimeSheetAppro"& _ 
                "valPathId] = @TimeSheetApprovalPathId, [Approved] = @Approved, [TeamLeadApproved"& _ 
                "] = @TeamLeadApproved, [ProjectManagerApproved] = @ProjectManagerApproved, [Admi"& _ 
                "nistratorApproved] = @AdministratorApproved, [CreatedOn] = @CreatedOn, [Modified"& _ 
                "On] = @ModifiedOn, [Rejected] = @Rejected, [BillingRate] = @BillingRate, [Accoun"& _ 
                "tPartyId] = @AccountPartyId, [Submitted] = @Submitted, [AccountWorkTypeId] = @Ac"& _ 
                "countWorkTypeId, [EmployeeRate] = @EmployeeRate, [AccountCostCenterId] = @Account"& _ 
                "CostCenterId, [BillingRateCurrencyId] = @BillingRateCurrencyId, [EmployeeRateCur"& _ 
                "rencyId] = @EmployeeRateCurrencyId, [BillingRateExchangeRate] = @BillingRateExcha"& _ 
                "ngeRate, [EmployeeRateExchangeRate] = @EmployeeRateExchangeRate, [AccountBaseCur"& _ 
                "rencyId] = @AccountBaseCurrencyId, [Billed] = @Billed, [AccountTimeExpenseBillin"& _ 
                "gTimesheetId] = @AccountTimeExpenseBillingTimesheetId WHERE (([AccountEmployeeTi"& _ 
                "meEntryId] = @Original_AccountEmployeeTimeEntryId))"
            ' Plain SQL text.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Update overload that takes values uses these by position: 0 to 28 for the SET
            ' list and 29 for the original id. The Add order must stay as it is.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Each SET parameter has the same name, type and source column as its twin in the
            ' Insert command. A column type changed in one list must also be changed in the other.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' BigInt here as in the Insert command, so a Long task id goes through both commands
            ' at full width.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalPathId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalPathId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TeamLeadApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TeamLeadApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectManagerApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectManagerApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdministratorApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdministratorApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Money, with four decimal places, as in the Insert command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingRate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPartyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPartyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeRate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountCostCenterId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCostCenterId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingRateCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingRateCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeRateCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeRateCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Float, matching the Insert command, so a Double rate is written back unchanged.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingRateExchangeRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingRateExchangeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeRateExchangeRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeRateExchangeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBaseCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBaseCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Writing Billed here does not touch the timesheet link. That column has its own
            ' parameter next.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billed", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DBNull here unlinks the entry from its billing timesheet, the same change command 4
            ' makes in bulk.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingTimesheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingTimesheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Reads the Original row version of the id. A row whose key column was changed in
            ' memory still updates the database row it was loaded from.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Called only from the Connection getter, and only while the field is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Creating the connection does not open it. Fill and the execute methods open it when
            ' they need it.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the LiveConnectionString entry in configuration. If
            ' that entry is missing, the indexer returns Nothing, and reading ConnectionString
            ' throws NullReferenceException on first use.
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the five fixed commands used by the query methods and the bulk update. It runs
        ''' once, from the CommandCollection getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 4, so the array holds five commands, indexes 0 to 4. Each method reads a
            ' fixed index: 0 for GetData, 1 for the billing timesheet query, 2 for the entry id
            ' query, 3 for the project, task and date range query, and 4 for the update that
            ' clears the billed mark.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            ' Index 0: the unfiltered select used by GetData.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Each command reads Me.Connection, so whichever of Adapter and CommandCollection is
            ' built first also builds the connection, and both end up sharing it.
            Me._commandCollection(0).Connection = Me.Connection
            ' The pieces are joined with ChrW(13) and ChrW(10), a carriage return and a line feed,
            ' plus padding spaces. The whitespace changes only the text sent, not the result.
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeTimeEntryId, AccountEmployeeId, TimeEntryDate, StartTi"& _ 
                "me, EndTime, TotalTime, AccountProjectId, AccountProjectTaskId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Description, TimeSheetApprovalPathId, Approved, TeamLeadApproved, ProjectManage"& _ 
                "rApproved, AdministratorApproved, CreatedOn, ModifiedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Rejected, BillingRate, AccountPartyId, Submitted, AccountWorkTypeId, Em"& _ 
                "ployeeRate, AccountCostCenterId, BillingRateCurrencyId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "EmployeeRateCurrencyId, BillingRateExchangeRate, EmployeeRateExchangeRate, Acco"& _ 
                "untBaseCurrencyId, Billed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "AccountTimeExpenseBillingTimesheetId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmp"& _ 
                "loyeeTimeEntry"
            ' Text, so the statement runs as written.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Index 1: the same column list, filtered by billing timesheet id.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            ' Takes the same connection as command 0.
            Me._commandCollection(1).Connection = Me.Connection
            ' Apart from its WHERE clause, the statement text is identical to command 0's.
            Me._commandCollection(1).CommandText = "SELECT     AccountEmployeeTimeEntryId, AccountEmployeeId, TimeEntryDate, StartTi"& _ 
                "me, EndTime, TotalTime, AccountProjectId, AccountProjectTaskId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Description, TimeSheetApprovalPathId, Approved, TeamLeadApproved, ProjectManage"& _ 
                "rApproved, AdministratorApproved, CreatedOn, ModifiedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Rejected, BillingRate, AccountPartyId, Submitted, AccountWorkTypeId, Em"& _ 
                "ployeeRate, AccountCostCenterId, BillingRateCurrencyId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "EmployeeRateCurrencyId, BillingRateExchangeRate, EmployeeRateExchangeRate, Acco"& _ 
                "untBaseCurrencyId, Billed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "AccountTimeExpenseBillingTimesheetId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmp"& _ 
                "loyeeTimeEntry"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountTimeExpenseBillingTimesheetId = @Account"& _ 
                "TimeExpenseBillingTimesheetId)"
            ' Text, like every command in the array.
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Size 16 is the byte length of a Guid.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingTimesheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingTimesheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 2: a single entry, looked up by its key.
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            ' Takes the same connection as the other commands.
            Me._commandCollection(2).Connection = Me.Connection
            ' Lists the same columns as the other queries in a different order. Fill matches
            ' columns by name, so the result shape is the same.
            Me._commandCollection(2).CommandText = "SELECT AccountBaseCurrencyId, AccountCostCenterId, AccountEmployeeId, AccountEmp"& _ 
                "loyeeTimeEntryId, AccountPartyId, AccountProjectId, AccountProjectTaskId, Accoun"& _ 
                "tTimeExpenseBillingTimesheetId, AccountWorkTypeId, AdministratorApproved, Approv"& _ 
                "ed, Billed, BillingRate, BillingRateCurrencyId, BillingRateExchangeRate, Created"& _ 
                "On, Description, EmployeeRate, EmployeeRateCurrencyId, EmployeeRateExchangeRate,"& _ 
                " EndTime, ModifiedOn, ProjectManagerApproved, Rejected, StartTime, Submitted, Te"& _ 
                "amLeadApproved, TimeEntryDate, TimeSheetApprovalPathId, TotalTime FROM AccountEm"& _ 
                "ployeeTimeEntry WHERE (AccountEmployeeTimeEntryId = @AccountEmployeeTimeEntryId)"
            ' Text, like the other commands.
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Size 4 is the byte length of an Int. These query parameters carry explicit sizes,
            ' unlike the parameters of the adapter's write commands.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 3: entries for one project and one task within a date range. Index 4 uses the
            ' same WHERE clause.
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            ' Takes the same connection as the other commands.
            Me._commandCollection(3).Connection = Me.Connection
            ' Both date bounds are inclusive. TimeEntryDate is compared as a full date and time,
            ' so an end bound at midnight leaves out entries later that day that carry a time of
            ' day. A start bound later than the end bound matches nothing.
            Me._commandCollection(3).CommandText = "SELECT     AccountBaseCurrencyId, AccountCostCenterId, AccountEmployeeId, Account"& _ 
                "EmployeeTimeEntryId, AccountPartyId, AccountProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "AccountProjectTaskId, AccountTimeExpenseBillingTimesheetId, AccountWorkTypeId, "& _ 
                "AdministratorApproved, Approved, Billed, BillingRate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "BillingRateCurrencyId, BillingRateExchangeRate, CreatedOn, Description, Employe"& _ 
                "eRate, EmployeeRateCurrencyId, EmployeeRateExchangeRate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "EndTime, ModifiedOn, ProjectManagerApproved, Rejected, StartTime, Submitted, Te"& _ 
                "amLeadApproved, TimeEntryDate, TimeSheetApprovalPathId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "TotalTime"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTimeEntry"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E     (AccountProjectId = @AccountProjectId) AND (AccountProjectTaskId = @"& _ 
                "AccountProjectTaskId) AND (TimeEntryDate >= @TimeEntryStartDate) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (Ti"& _ 
                "meEntryDate <= @TimeEntryEndDate)"
            ' Text, like the other commands.
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order the query method fills them: project id at 0, task
            ' id at 1, start date at 2 and end date at 3.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Size 8 is the byte length of a BigInt.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Both date parameters name TimeEntryDate as their source column. Only their names
            ' differ, and the names are what bind them to the >= and <= tests.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 4: the bulk update. It is executed directly and never set as the adapter's
            ' SelectCommand.
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            ' Takes the same connection as the other commands.
            Me._commandCollection(4).Connection = Me.Connection
            ' Clears the billed flag and the billing timesheet link in one statement, so no entry
            ' in the range is left with only one of them cleared. Rows match whatever their
            ' current Billed value is. Running it again changes nothing more, but while NOCOUNT is
            ' off it reports the same row count.
            Me._commandCollection(4).CommandText = "UPDATE    AccountEmployeeTimeEntry"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Billed = 0, AccountTimeExpe"& _ 
                "nseBillingTimesheetId = NULL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountProjectId = @AccountProjectI"& _ 
                "d) AND (AccountProjectTaskId = @AccountProjectTaskId) AND (TimeEntryDate >= @Tim"& _ 
                "eEntryStartDate) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (TimeEntryDate <= @TimeEntryEndDate)"
            ' Text, so the UPDATE runs as written.
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' The Original row version and source column on these four parameters matter only when
            ' a data adapter runs the command against rows.
            ' UpdateAccountTimeExpenseBillingTimesheetId sets every value directly, so they have
            ' no effect on it.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 1 is the task id, in the same order as in command 3, so both methods fill
            ' their parameters by the same indexes.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 2 is the start bound, compared with >=.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 3 is the end bound, compared with <=.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Returns every row of the table with no filter, so all entries are loaded into memory at
        ''' once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable
            ' Each query method swaps SelectCommand and writes parameter values onto command
            ' objects shared by the instance. One instance must not serve concurrent calls.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A fresh table on every call. The caller owns it, and later calls never add to it or
            ' clear it.
            Dim dataTable As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable = New AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable()
            ' Fill opens the connection if it is closed and closes it again afterwards. If the
            ' connection is already open, Fill leaves it open.
            Me.Adapter.Fill(dataTable)
            ' The adapter's SelectCommand is still command 0 after this method returns.
            Return dataTable
        End Function
        
        ''' <summary>
        ''' The Guid is Nullable, so the call compiles without an id. An empty id still returns an
        ''' empty table, for the reason given in the method body.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByTimeEntryByAccountTimeExpenseBillingTimesheetId(ByVal AccountTimeExpenseBillingTimesheetId As Global.System.Nullable(Of Global.System.Guid)) As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable
            ' Command 1 becomes the adapter's SelectCommand and stays there after this method
            ' returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A null timesheet id becomes DBNull, and under the default ANSI_NULLS setting "=
            ' NULL" matches no row. Entries that have no billing timesheet are therefore never
            ' returned by this query.
            If (AccountTimeExpenseBillingTimesheetId.HasValue = true) Then
                ' Parameters(0) is the only parameter of command 1.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountTimeExpenseBillingTimesheetId.Value,System.Guid)
            Else
                ' DBNull.Value, not Nothing, is what sends a NULL. A parameter whose Value is
                ' Nothing counts as not supplied, and the command fails.
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' A new table is made on each call, so rows from earlier calls are never mixed into
            ' the result.
            Dim dataTable As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable = New AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable()
            ' Fill runs the query with the value just set. Because the value lives on the shared
            ' command, it must be set in the same call before Fill runs.
            Me.Adapter.Fill(dataTable)
            ' Returned even when empty. Callers test the row count rather than checking for
            ' Nothing.
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Returns an empty table, not Nothing, when no entry has this id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByAccountEmployeeTimeEntryId(ByVal AccountEmployeeTimeEntryId As Integer) As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable
            ' Command 2 filters on the key, so the table holds at most one row when the key is
            ' unique in the database.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' An Integer argument cannot be Nothing, so there is no DBNull branch here.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Dim dataTable As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable = New AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable()
            ' Fill returns a row count, which this method discards. The caller reads the table's
            ' rows instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Entries for one project task within an inclusive date range. Both dates are plain Date
        ''' values and are always sent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByAccountProjectIdandAccountProjectTaskId(ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal AccountProjectTaskId As Global.System.Nullable(Of Long), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date) As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable
            ' Command 3 stays as SelectCommand afterwards, with these four values still on its
            ' parameters.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' A null project or task id is sent as DBNull. Under SQL Server's default ANSI_NULLS
            ' setting, an equality test against NULL is never true. The result is then an empty
            ' table, not the entries whose id is NULL.
            If (AccountProjectId.HasValue = true) Then
                ' Integer matches the Int parameter at index 0.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectTaskId.HasValue = true) Then
                ' Long matches the BigInt parameter at index 1.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' The Date is sent as given, including any time of day, so the caller decides whether
            ' the start bound is midnight.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TimeEntryStartDate,Date)
            ' An end bound at the next day's midnight would include entries stamped exactly at
            ' that midnight, because <= is inclusive.
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(TimeEntryEndDate,Date)
            Dim dataTable As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable = New AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable()
            ' Fill opens and closes the connection itself here, unless it was already open.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Runs InsertCommand, UpdateCommand or DeleteCommand for each Added, Modified or Deleted
        ''' row and returns how many rows were saved. Unchanged rows are skipped. If the statement
        ''' for a row affects no rows, for example because the entry was already deleted elsewhere,
        ''' the adapter throws DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As AccountEmployeeTimeEntryforBilling.AccountEmployeeTimeEntryDataTable) As Integer
            ' Rows are saved one command at a time. After each row is saved, the adapter accepts
            ' its changes, so the row becomes Unchanged and a second call sends nothing for it.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves only the AccountEmployeeTimeEntry table of the data set. Other tables in it are
        ''' left untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As AccountEmployeeTimeEntryforBilling) As Integer
            ' The table name must match the DataSetTable set in the mapping in InitAdapter, or no
            ' rows are found to save.
            Return Me.Adapter.Update(dataSet, "AccountEmployeeTimeEntry")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in an array, so the same per-row rules apply as for a whole table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The row's state decides which command runs, so a row that is Unchanged sends nothing
            ' and the result is 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Only the rows passed are saved, so a caller can save a subset of a table, for example
        ''' the rows of a filtered view.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' An empty array saves nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes by id alone, whatever the entry's billed or approval state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_AccountEmployeeTimeEntryId As Integer) As Integer
            ' Set directly, so the Original row version binding plays no part in this call.
            ' Parameters(0) is the only parameter of DeleteCommand.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountEmployeeTimeEntryId,Integer)
            ' Captured before any Open, so the Finally below knows whether this call is the one
            ' that opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so only the Open bit is tested. Closed (0) And Open
            ' (1) gives 0, so the connection is opened here. Open (1) gives 1, and Open plus
            ' Executing (1 Or 4 = 5) also gives 1, so a connection that is already open is used as
            ' it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Open runs before the Try. If Open throws, the Finally never runs, and there is
                ' nothing to close because no connection was opened.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' The Try starts only after the connection is open, so the Finally always has an open
            ' connection to consider.
            Try 
                ' Returns the rows removed, 0 when no entry has the id, and does not throw in that
                ' case.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                ' The Finally runs before the value reaches the caller, so the connection is
                ' already back in its earlier state by then.
                Return returnValue
            Finally
                ' Only a connection that was Closed when this call began is closed again. If the
                ' caller opened Connection itself, for example to run several calls on one
                ' connection, it is still open afterwards.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Writes one new entry from the arguments, not from a DataTable. Every Nullable argument
        ''' without a value, and a Description of Nothing, is stored as NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert(ByVal AccountEmployeeId As Integer, ByVal TimeEntryDate As Date, ByVal StartTime As Global.System.Nullable(Of Date), ByVal EndTime As Global.System.Nullable(Of Date), ByVal TotalTime As Date, ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal AccountProjectTaskId As Global.System.Nullable(Of Long), ByVal Description As String, ByVal TimeSheetApprovalPathId As Global.System.Nullable(Of Byte), ByVal Approved As Global.System.Nullable(Of Boolean), ByVal TeamLeadApproved As Global.System.Nullable(Of Boolean), ByVal ProjectManagerApproved As Global.System.Nullable(Of Boolean), ByVal AdministratorApproved As Global.System.Nullable(Of Boolean), ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal Rejected As Global.System.Nullable(Of Boolean), ByVal BillingRate As Global.System.Nullable(Of Decimal), ByVal AccountPartyId As Global.System.Nullable(Of Integer), ByVal Submitted As Global.System.Nullable(Of Boolean), ByVal AccountWorkTypeId As Global.System.Nullable(Of Integer), ByVal EmployeeRate As Global.System.Nullable(Of Decimal), ByVal AccountCostCenterId As Global.System.Nullable(Of Integer), ByVal BillingRateCurrencyId As Global.System.Nullable(Of Integer), ByVal EmployeeRateCurrencyId As Global.System.Nullable(Of Integer), ByVal BillingRateExchangeRate As Global.System.Nullable(Of Double), ByVal EmployeeRateExchangeRate As Global.System.Nullable(Of Double), ByVal AccountBaseCurrencyId As Global.System.Nullable(Of Integer), ByVal Billed As Global.System.Nullable(Of Boolean), ByVal AccountTimeExpenseBillingTimesheetId As Global.System.Nullable(Of Global.System.Guid)) As Integer
            ' The values stay on the shared InsertCommand after this call. Update for a table
            ' overwrites them for each row from that row's columns, so the two paths do not
            ' interfere.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            ' AccountEmployeeId, TimeEntryDate and TotalTime are not nullable, so they are always
            ' sent. A Date left at its default value lies below the range of SqlDbType.DateTime,
            ' and the command fails when it executes.
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(TimeEntryDate,Date)
            ' Each Nullable argument follows one pattern: HasValue sends the value, and otherwise
            ' DBNull.Value is sent, which SqlClient passes as NULL.
            If (StartTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(StartTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EndTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EndTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(TotalTime,Date)
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectTaskId.HasValue = true) Then
                ' The Long keeps the full BigInt range of the task id.
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' Only Nothing becomes DBNull. An empty string is stored as an empty string.
            If (Description Is Nothing) Then
                ' DBNull rather than Nothing, because a parameter left at Nothing is treated as
                ' missing and fails the INSERT.
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Description,String)
            End If
            If (TimeSheetApprovalPathId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TimeSheetApprovalPathId.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Approved.HasValue = true) Then
                ' Approved and the three role approvals are separate arguments. This method never
                ' derives one from the others.
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Approved.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TeamLeadApproved.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TeamLeadApproved.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ProjectManagerApproved.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ProjectManagerApproved.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AdministratorApproved.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(AdministratorApproved.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CreatedOn.HasValue = true) Then
                ' The INSERT lists every column, so a column default in the database never applies
                ' to CreatedOn. An empty argument writes NULL instead.
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Rejected.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Rejected.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' The Money type covers about plus or minus 922 trillion. A Decimal outside that range
            ' is rejected when the command runs.
            If (BillingRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(BillingRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AccountPartyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AccountPartyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Submitted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Submitted.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AccountWorkTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AccountWorkTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EmployeeRate.HasValue = true) Then
                ' EmployeeRate goes to a Money column, as BillingRate does.
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EmployeeRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AccountCostCenterId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AccountCostCenterId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BillingRateCurrencyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BillingRateCurrencyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EmployeeRateCurrencyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EmployeeRateCurrencyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BillingRateExchangeRate.HasValue = true) Then
                ' The parameter is Float, an eight-byte type, so the Double reaches the server
                ' unchanged.
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(BillingRateExchangeRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (EmployeeRateExchangeRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(EmployeeRateExchangeRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (AccountBaseCurrencyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(AccountBaseCurrencyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Billed.HasValue = true) Then
                ' Passing True here and a Guid as the last argument inserts an entry that is
                ' already billed and linked to a timesheet.
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Billed.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeExpenseBillingTimesheetId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(AccountTimeExpenseBillingTimesheetId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' Read from InsertCommand's connection, which the Connection setter keeps the same as
            ' every other command's.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opening happens before the Try. If Open throws, no parameter value has been sent
                ' and nothing needs closing.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The count comes straight from ExecuteNonQuery.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                ' Returned from inside the Try. The Finally still runs first and closes a
                ' connection this call opened.
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Overwrites all 29 columns of the entry whose id is Original_AccountEmployeeTimeEntryId
        ''' with the arguments. A null Nullable argument clears that column to NULL rather than
        ''' keeping its stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal AccountEmployeeId As Integer, ByVal TimeEntryDate As Date, ByVal StartTime As Global.System.Nullable(Of Date), ByVal EndTime As Global.System.Nullable(Of Date), ByVal TotalTime As Date, ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal AccountProjectTaskId As Global.System.Nullable(Of Long), ByVal Description As String, ByVal TimeSheetApprovalPathId As Global.System.Nullable(Of Byte), ByVal Approved As Global.System.Nullable(Of Boolean), ByVal TeamLeadApproved As Global.System.Nullable(Of Boolean), ByVal ProjectManagerApproved As Global.System.Nullable(Of Boolean), ByVal AdministratorApproved As Global.System.Nullable(Of Boolean), ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal Rejected As Global.System.Nullable(Of Boolean), ByVal BillingRate As Global.System.Nullable(Of Decimal), ByVal AccountPartyId As Global.System.Nullable(Of Integer), ByVal Submitted As Global.System.Nullable(Of Boolean), ByVal AccountWorkTypeId As Global.System.Nullable(Of Integer), ByVal EmployeeRate As Global.System.Nullable(Of Decimal), ByVal AccountCostCenterId As Global.System.Nullable(Of Integer), ByVal BillingRateCurrencyId As Global.System.Nullable(Of Integer), ByVal EmployeeRateCurrencyId As Global.System.Nullable(Of Integer), ByVal BillingRateExchangeRate As Global.System.Nullable(Of Double), ByVal EmployeeRateExchangeRate As Global.System.Nullable(Of Double), ByVal AccountBaseCurrencyId As Global.System.Nullable(Of Integer), ByVal Billed As Global.System.Nullable(Of Boolean), ByVal AccountTimeExpenseBillingTimesheetId As Global.System.Nullable(Of Global.System.Guid), ByVal Original_AccountEmployeeTimeEntryId As Integer) As Integer
            ' Same order and null handling as Insert, applied to UpdateCommand's parameters 0 to
            ' 28.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TimeEntryDate,Date)
            If (StartTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(StartTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EndTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EndTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' TotalTime is a plain Date and is always written, so the caller must pass the value
            ' it wants kept, not a placeholder.
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TotalTime,Date)
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectTaskId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Description,String)
            End If
            If (TimeSheetApprovalPathId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TimeSheetApprovalPathId.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Approved.HasValue = true) Then
                ' Writing Approved leaves the three role approval columns to their own arguments.
                ' Each is overwritten with whatever is passed.
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Approved.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TeamLeadApproved.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TeamLeadApproved.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ProjectManagerApproved.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ProjectManagerApproved.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AdministratorApproved.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AdministratorApproved.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CreatedOn.HasValue = true) Then
                ' CreatedOn is overwritten too, so passing an empty value here erases the stored
                ' creation time.
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                ' ModifiedOn is written as given. The statement does not set it to the current
                ' time itself.
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Rejected.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Rejected.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (BillingRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(BillingRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AccountPartyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AccountPartyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Submitted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Submitted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AccountWorkTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AccountWorkTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EmployeeRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EmployeeRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AccountCostCenterId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AccountCostCenterId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BillingRateCurrencyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BillingRateCurrencyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EmployeeRateCurrencyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(EmployeeRateCurrencyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BillingRateExchangeRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(BillingRateExchangeRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (EmployeeRateExchangeRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(EmployeeRateExchangeRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (AccountBaseCurrencyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(AccountBaseCurrencyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Billed.HasValue = true) Then
                ' Setting Billed to False here leaves the timesheet link as the last Nullable
                ' argument gives it. Unlike command 4, this does not clear the two together.
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Billed.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeExpenseBillingTimesheetId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(AccountTimeExpenseBillingTimesheetId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' The id selects the row to change and is not itself written, so this overload cannot
            ' change an entry's id.
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_AccountEmployeeTimeEntryId,Integer)
            ' Captured before any Open, as in Delete, so the Finally restores only the state this
            ' call changed.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the rows affected. When no entry has the id, the result
                ' is 0 and no exception is thrown.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                ' The Finally runs before the count reaches the caller.
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Sets Billed to 0 and clears AccountTimeExpenseBillingTimesheetId for one project task
        ''' and inclusive date range, returning the number of rows matched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function UpdateAccountTimeExpenseBillingTimesheetId(ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal AccountProjectTaskId As Global.System.Nullable(Of Long), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date) As Integer
            ' Runs the command directly instead of through the adapter, so SelectCommand is left
            ' as it was.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            ' As in the matching query, a null project or task id matches no row under the default
            ' ANSI_NULLS setting. The update then changes nothing and returns 0.
            If (AccountProjectId.HasValue = true) Then
                ' Integer matches the Int parameter at index 0.
                command.Parameters(0).Value = CType(AccountProjectId.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectTaskId.HasValue = true) Then
                ' Long matches the BigInt parameter at index 1.
                command.Parameters(1).Value = CType(AccountProjectTaskId.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' Sent with the same inclusive bounds as command 3. With no writes in between,
            ' GetDataByAccountProjectIdandAccountProjectTaskId called with the same four arguments
            ' lists exactly the rows this call changes.
            command.Parameters(2).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(3).Value = CType(TimeEntryEndDate,Date)
            ' Read from command 4's own connection, which the Connection setter keeps the same as
            ' the adapter's.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opened only when it was not already open, so a caller that opened the connection
                ' first keeps control of it.
                command.Connection.Open
            End If
            ' Declared outside the Try, so the count can be returned after the Finally has closed
            ' the connection.
            Dim returnValue As Integer
            Try 
                ' If ExecuteNonQuery throws, the Finally still closes a connection this call
                ' opened, and the exception reaches the caller without a value being returned.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Closes only when the connection was Closed on entry. A connection in any
                    ' other starting state is left as it is.
                    command.Connection.Close
                End If
            End Try
            ' Reached only when ExecuteNonQuery succeeded. For example, three entries in the range
            ' give 3, and none give 0.
            Return returnValue
        End Function
    End Class
    
End Namespace
