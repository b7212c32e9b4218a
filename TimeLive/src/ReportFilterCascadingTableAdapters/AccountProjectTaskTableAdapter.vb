' Reads, inserts, updates and deletes rows of the AccountProjectTask database table for the typed
' AccountProjectTaskDataTable of the ReportFilterCascading data set. All of it runs over one
' SqlConnection built from the LiveConnectionString configuration entry. The adapter, the
' connection and the two SELECT commands are each created on first access and then reused, so
' every command shares one connection object and keeps its parameter objects from call to call.
' Query methods put one of the SELECT commands into the adapter's SelectCommand and let
' SqlDataAdapter fill a table. The parameterized Insert, Update and Delete methods load values
' into the adapter's own write commands and run them directly, opening the connection only when it
' is not already open, while the batch Update overloads hand changed rows to
' SqlDataAdapter.Update, which picks the INSERT, UPDATE or DELETE command from each row's state.
Namespace ReportFilterCascadingTableAdapters
    
    ''' <summary>
    ''' Component wrapping a SqlDataAdapter for the AccountProjectTask table; the DataObject
    ''' attribute here and the DataObjectMethod attributes on members let data source designers list
    ''' Fill, GetData, Insert, Update and Delete as this type's default operations, with
    ''' GetDataByAccountProjectId marked as a non-default select.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountProjectTaskTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter; it holds the table mapping and the
        ''' three write commands, while its SelectCommand is replaced by each query method before
        ''' use.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection handed to every command this object builds; it stays Nothing until
        ''' the Connection getter or setter runs.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds two SELECT commands: index 0 reads all rows, index 1 reads one project's
        ''' non-parent tasks. Built once by InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read only by Fill; the GetData methods always fill a brand new table and never consult
        ''' it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing the target table, so calling Fill twice on the same table
            ' replaces its rows rather than adding a second copy.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Private, so callers reach the adapter only through the Fill, GetData, Insert, Update and
        ''' Delete members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Builds the adapter and its write commands on first need; InitAdapter reads
                ' Connection, so the connection is created at that moment as well if none exists
                ' yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code in the same assembly can point every command at another connection in
        ''' one assignment, for example to run several adapters on one connection it has already
        ''' opened.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Creates the connection from configuration only when none exists; a connection
                ' assigned through the setter beforehand is kept and returned instead.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter is read below, so if that read triggers
                ' InitAdapter, the new commands pick up this connection instead of causing a
                ' default one to be built from configuration.
                Me._connection = value
                ' Repoints each write command that exists to the new connection; otherwise they
                ' would keep running on the connection they were built with.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Also repoints both SELECT commands, building them first if needed. The adapter's
                ' SelectCommand is only ever set to one of these entries, so it follows along too.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived class can run or extend the query commands; the array is built
        ''' on its first read.
        ''' </summary>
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
        
        ''' <summary>
        ''' Affects Fill only; the constructor sets it to True.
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
        
        ''' <summary>
        ''' Builds the adapter: the table mapping plus the DELETE, INSERT and UPDATE commands with
        ''' parameters bound to row columns. These commands serve both the batch Update overloads
        ''' and the parameterized Insert, Update and Delete methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' SqlDataAdapter names a query's result set "Table"; this mapping routes it into the
            ' data set's AccountProjectTask table. Every column maps to the same name, so the
            ' SELECT column order does not matter, only the names.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AccountProjectTask"
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("ParentAccountProjectTaskId", "ParentAccountProjectTaskId")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("TaskDescription", "TaskDescription")
            tableMapping.ColumnMappings.Add("AccountTaskTypeId", "AccountTaskTypeId")
            tableMapping.ColumnMappings.Add("Duration", "Duration")
            tableMapping.ColumnMappings.Add("DurationUnit", "DurationUnit")
            tableMapping.ColumnMappings.Add("DeadlineDate", "DeadlineDate")
            tableMapping.ColumnMappings.Add("CompletedPercent", "CompletedPercent")
            tableMapping.ColumnMappings.Add("Completed", "Completed")
            tableMapping.ColumnMappings.Add("IsParentTask", "IsParentTask")
            tableMapping.ColumnMappings.Add("IsForAllEmployees", "IsForAllEmployees")
            tableMapping.ColumnMappings.Add("AccountPriorityId", "AccountPriorityId")
            tableMapping.ColumnMappings.Add("TaskStatusId", "TaskStatusId")
            tableMapping.ColumnMappings.Add("AccountProjectMilestoneId", "AccountProjectMilestoneId")
            tableMapping.ColumnMappings.Add("IsReOpen", "IsReOpen")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("EstimatedCost", "EstimatedCost")
            tableMapping.ColumnMappings.Add("EstimatedTimeSpent", "EstimatedTimeSpent")
            tableMapping.ColumnMappings.Add("EstimatedTimeSpentUnit", "EstimatedTimeSpentUnit")
            tableMapping.ColumnMappings.Add("IsBillable", "IsBillable")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("AccountBillingRateId", "AccountBillingRateId")
            tableMapping.ColumnMappings.Add("IsForAllProjectTask", "IsForAllProjectTask")
            tableMapping.ColumnMappings.Add("TaskCode", "TaskCode")
            tableMapping.ColumnMappings.Add("AccountProjectTaskTemplateId", "AccountProjectTaskTemplateId")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The DELETE matches on the key alone and compares no other column, so a row edited in
            ' the database since it was loaded is still deleted.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountProjectTask] WHERE (([AccountProjectTaskId] = @Original_Accou"& _ 
                "ntProjectTaskId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Reads the key's Original version, so a row whose key was edited in memory is still
            ' found by the key it was loaded with. For example, a row loaded with key 42 and then
            ' changed to 43 deletes row 42.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' AccountProjectTaskId is not in the column list, so an insert never sends a row's own
            ' key value. The 29 parameters added next follow the column order and are filled by
            ' position in the parameterized Insert.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountProjectTask] ([AccountProjectId], [ParentAccountProjectTaskId"& _ 
                "], [TaskName], [TaskDescription], [AccountTaskTypeId], [Duration], [DurationUnit"& _ 
                "], [DeadlineDate], [CompletedPercent], [Completed], [IsParentTask], [IsForAllEmp"& _ 
                "loyees], [AccountPriorityId], [TaskStatusId], [AccountProjectMilestoneId], [IsRe"& _ 
                "Open], [CreatedOn], [CreatedByEmployeeId], [ModifiedOn], [ModifiedByEmployeeId],"& _ 
                " [EstimatedCost], [EstimatedTimeSpent], [EstimatedTimeSpentUnit], [IsBillable], ["& _ 
                "IsDisabled], [AccountBillingRateId], [IsForAllProjectTask], [TaskCode], [Account"& _ 
                "ProjectTaskTemplateId]) VALUES (@AccountProjectId, @ParentAccountProjectTaskId, "& _ 
                "@TaskName, @TaskDescription, @AccountTaskTypeId, @Duration, @DurationUnit, @Dead"& _ 
                "lineDate, @CompletedPercent, @Completed, @IsParentTask, @IsForAllEmployees, @Acc"& _ 
                "ountPriorityId, @TaskStatusId, @AccountProjectMilestoneId, @IsReOpen, @CreatedOn"& _ 
                ", @CreatedByEmployeeId, @ModifiedOn, @ModifiedByEmployeeId, @EstimatedCost, @Est"& _ 
                "imatedTimeSpent, @EstimatedTimeSpentUnit, @IsBillable, @IsDisabled, @AccountBill"& _ 
                "ingRateId, @IsForAllProjectTask, @TaskCode, @AccountProjectTaskTemplateId)"& _ 
                ""
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' For an Added row the adapter reads each column's Current version into these
            ' parameters; a size of 0 lets the length be taken from the value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentAccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentAccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTaskTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTaskTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Duration", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Duration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DurationUnit", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DurationUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DeadlineDate is sent as smalldatetime, whereas CreatedOn and ModifiedOn use
            ' datetime; smalldatetime keeps whole minutes only, so any seconds in a deadline are
            ' rounded off.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeadlineDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeadlineDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The tinyint type matches the Byte taken by Insert and Update, so the accepted range
            ' is 0 to 255.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompletedPercent", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompletedPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Completed", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Completed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsParentTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsParentTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsForAllEmployees", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsForAllEmployees", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPriorityId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPriorityId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskStatusId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskStatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectMilestoneId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectMilestoneId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReOpen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsReOpen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedCost", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedTimeSpent", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedTimeSpent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedTimeSpentUnit", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedTimeSpentUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsBillable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsBillable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBillingRateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBillingRateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsForAllProjectTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsForAllProjectTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskTemplateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskTemplateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Like the DELETE, the UPDATE matches on the original key only, so it rewrites every
            ' listed column of that row whatever was changed in the database since loading,
            ' including CreatedOn and CreatedByEmployeeId.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountProjectTask] SET [AccountProjectId] = @AccountProjectId, [ParentAc"& _ 
                "countProjectTaskId] = @ParentAccountProjectTaskId, [TaskName] = @TaskName, [Task"& _ 
                "Description] = @TaskDescription, [AccountTaskTypeId] = @AccountTaskTypeId, [Dura"& _ 
                "tion] = @Duration, [DurationUnit] = @DurationUnit, [DeadlineDate] = @DeadlineDat"& _ 
                "e, [CompletedPercent] = @CompletedPercent, [Completed] = @Completed, [IsParentTa"& _ 
                "sk] = @IsParentTask, [IsForAllEmployees] = @IsForAllEmployees, [AccountPriorityI"& _ 
                "d] = @AccountPriorityId, [TaskStatusId] = @TaskStatusId, [AccountProjectMileston"& _ 
                "eId] = @AccountProjectMilestoneId, [IsReOpen] = @IsReOpen, [CreatedOn] = @Created"& _ 
                "On, [CreatedByEmployeeId] = @CreatedByEmployeeId, [ModifiedOn] = @ModifiedOn, [M"& _ 
                "odifiedByEmployeeId] = @ModifiedByEmployeeId, [EstimatedCost] = @EstimatedCost, "& _ 
                "[EstimatedTimeSpent] = @EstimatedTimeSpent, [EstimatedTimeSpentUnit] = @Estimate"& _ 
                "dTimeSpentUnit, [IsBillable] = @IsBillable, [IsDisabled] = @IsDisabled, [Account"& _ 
                "BillingRateId] = @AccountBillingRateId, [IsForAllProjectTask] = @IsForAllProject"& _ 
                "Task, [TaskCode] = @TaskCode, [AccountProjectTaskTemplateId] = @AccountProjectTa"& _ 
                "skTemplateId WHERE (([AccountProjectTaskId] = @Original_AccountProjectTaskId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentAccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentAccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTaskTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTaskTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Duration", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Duration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DurationUnit", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DurationUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeadlineDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeadlineDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompletedPercent", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompletedPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Completed", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Completed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsParentTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsParentTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsForAllEmployees", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsForAllEmployees", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPriorityId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPriorityId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskStatusId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskStatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectMilestoneId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectMilestoneId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReOpen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsReOpen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedCost", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedTimeSpent", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedTimeSpent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedTimeSpentUnit", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedTimeSpentUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsBillable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsBillable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountBillingRateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountBillingRateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsForAllProjectTask", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsForAllProjectTask", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTaskTemplateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskTemplateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The 30th parameter, index 29, binds the WHERE clause to the Original key as in the
            ' DELETE command, while the 29 SET parameters before it read the Current version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTaskId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Called only from the Connection getter, and only when no connection has been created or
        ''' assigned yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Reads the LiveConnectionString entry from the application's configuration; if the
            ' entry is absent, the indexer returns Nothing and reading ConnectionString throws.
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the two SELECT commands used by the query methods, both on the shared connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' VB array bounds are inclusive, so an upper bound of 1 gives two slots, indices 0 and
            ' 1.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Connection here also creates the connection if this is the first member to
            ' need it.
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns every row of the table with no filter; the embedded line breaks and spaces
            ' only lay out the SQL text.
            Me._commandCollection(0).CommandText = "SELECT     AccountProjectTaskId, AccountProjectId, ParentAccountProjectTaskId, Task"& _ 
                "Name, TaskDescription, AccountTaskTypeId, Duration, DurationUnit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "DeadlineDate, CompletedPercent, Completed, IsParentTask, IsForAllEmployees, Acco"& _ 
                "untPriorityId, TaskStatusId, AccountProjectMilestoneId, IsReOpen, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, EstimatedCost,"& _ 
                " EstimatedTimeSpent, EstimatedTimeSpentUnit, IsBillable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "IsDisabled, AccountBillingRateId, IsForAllProjectTask, TaskCode, AccountProjectT"& _ 
                "askTemplateId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountProjectTask"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Lists the same columns in another order, which is harmless because the table mapping
            ' matches by name. The test IsParentTask <> 1 drops NULL flags as well as 1, since a
            ' comparison with NULL is never true in SQL; for tasks flagged 0, 1 and NULL, only the
            ' first is returned.
            Me._commandCollection(1).CommandText = "SELECT AccountBillingRateId, AccountPriorityId, AccountProjectId, AccountProjectM"& _ 
                "ilestoneId, AccountProjectTaskId, AccountProjectTaskTemplateId, AccountTaskTypeI"& _ 
                "d, Completed, CompletedPercent, CreatedByEmployeeId, CreatedOn, DeadlineDate, Du"& _ 
                "ration, DurationUnit, EstimatedCost, EstimatedTimeSpent, EstimatedTimeSpentUnit,"& _ 
                " IsBillable, IsDisabled, IsForAllEmployees, IsForAllProjectTask, IsParentTask, Is"& _ 
                "ReOpen, ModifiedByEmployeeId, ModifiedOn, ParentAccountProjectTaskId, TaskCode, "& _ 
                "TaskDescription, TaskName, TaskStatusId FROM AccountProjectTask WHERE (AccountPr"& _ 
                "ojectId = @AccountProjectId) AND (IsParentTask <> 1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Size 4 matches the four bytes of an int. GetDataByAccountProjectId sets this
            ' parameter by index 0 before each run.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads every row of the database table into a table the caller supplies, honouring
        ''' ClearBeforeFill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ReportFilterCascading.AccountProjectTaskDataTable) As Integer
            ' Points the shared SelectCommand at the unfiltered query. This must happen on every
            ' call because GetDataByAccountProjectId may have left the filtered command there.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill set to False, the loaded rows go in beside those already
            ' present; whether rows with a matching key are refreshed or duplicated depends on the
            ' data table having a primary key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' SqlDataAdapter opens a closed connection itself and closes it again afterwards; the
            ' result is the number of rows added or refreshed, 0 for an empty database table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table holding every row of the database table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ReportFilterCascading.AccountProjectTaskDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Filling a fresh table makes ClearBeforeFill irrelevant here, and an empty result
            ' yields an empty table rather than Nothing.
            Dim dataTable As ReportFilterCascading.AccountProjectTaskDataTable = New ReportFilterCascading.AccountProjectTaskDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Returns a new table with the non-parent tasks of one project; a project with no such
        ''' rows yields an empty table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountProjectId(ByVal AccountProjectId As Integer) As ReportFilterCascading.AccountProjectTaskDataTable
            ' The filtered command stays in SelectCommand after this call until another query
            ' method replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The value stays on the shared parameter after the call and is overwritten by the
            ' next call.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectId,Integer)
            Dim dataTable As ReportFilterCascading.AccountProjectTaskDataTable = New ReportFilterCascading.AccountProjectTaskDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Saves every changed row of the table and returns the total number of database rows
        ''' affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ReportFilterCascading.AccountProjectTaskDataTable) As Integer
            ' SqlDataAdapter runs the DELETE, INSERT or UPDATE command for each row according to
            ' its RowState and skips Unchanged rows. If a row's UPDATE or DELETE affects no
            ' database row, it raises DBConcurrencyException, and rows saved successfully are
            ' accepted so they read as Unchanged afterwards.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves the AccountProjectTask table of a whole data set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ReportFilterCascading) As Integer
            ' Finds the table by the name AccountProjectTask; from there it works like the table
            ' overload.
            Return Me.Adapter.Update(dataSet, "AccountProjectTask")
        End Function
        
        ''' <summary>
        ''' Saves one row, whatever its state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the row in a one-element array so the array overload of SqlDataAdapter.Update
            ' can handle it; the row's RowState picks which command runs.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves a chosen set of rows rather than a whole table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Each row's RowState selects its command as in the table overload, and the returned
            ' count is summed over all rows.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one database row by key without going through a data table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AccountProjectTaskId As Long) As Integer
            ' Sets the key on the shared DELETE command, the same command the batch Update
            ' overloads use for Deleted rows, which overwrite this value per row.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountProjectTaskId,Long)
            ' Saved so the Finally block can restore it. A connection the caller had already
            ' opened, for example to run several calls on it, is left open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Tests the Open bit. From Closed (0) the And gives 0, which differs from Open, so the
            ' connection is opened; from Open (1) it gives 1 and nothing is done.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the row count the server reports: 1 when the key matches a row and 0
                ' when none does, in which case no exception is raised.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only a connection that was Closed on entry; because this runs in Finally,
                ' a failing ExecuteNonQuery still closes it.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row from individual values instead of a data table and returns the
        ''' affected-row count; no DataTable is touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AccountProjectId As Integer, ByVal ParentAccountProjectTaskId As Global.System.Nullable(Of Long), ByVal TaskName As String, ByVal TaskDescription As String, ByVal AccountTaskTypeId As Integer, ByVal Duration As Global.System.Nullable(Of Integer), ByVal DurationUnit As String, ByVal DeadlineDate As Global.System.Nullable(Of Date), ByVal CompletedPercent As Global.System.Nullable(Of Byte), ByVal Completed As Boolean, ByVal IsParentTask As Global.System.Nullable(Of Boolean), ByVal IsForAllEmployees As Global.System.Nullable(Of Boolean), ByVal AccountPriorityId As Integer, ByVal TaskStatusId As Global.System.Nullable(Of Integer), ByVal AccountProjectMilestoneId As Long, ByVal IsReOpen As Boolean, ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal EstimatedCost As Global.System.Nullable(Of Double), ByVal EstimatedTimeSpent As Global.System.Nullable(Of Double), ByVal EstimatedTimeSpentUnit As String, ByVal IsBillable As Global.System.Nullable(Of Boolean), ByVal IsDisabled As Boolean, ByVal AccountBillingRateId As Global.System.Nullable(Of Integer), ByVal IsForAllProjectTask As Global.System.Nullable(Of Boolean), ByVal TaskCode As String, ByVal AccountProjectTaskTemplateId As Global.System.Nullable(Of Integer)) As Integer
            ' Parameters are filled by position, so index n must match the nth parameter added to
            ' the INSERT in InitAdapter: 0 is AccountProjectId and 28 is
            ' AccountProjectTaskTemplateId. Reordering only one of the two lists would send values
            ' into the wrong columns.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountProjectId,Integer)
            ' A Nullable argument with no value is sent as DBNull, which stores NULL. Leaving
            ' Value as Nothing would instead make the parameter count as not supplied.
            If (ParentAccountProjectTaskId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ParentAccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' TaskName and TaskDescription may not be Nothing and throw before any database work.
            ' By then parameters 0 and 1 already hold this call's values, which stay on the shared
            ' command; an empty string passes the check and is stored.
            If (TaskName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaskName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TaskName,String)
            End If
            If (TaskDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaskDescription")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TaskDescription,String)
            End If
            ' AccountTaskTypeId, Completed, AccountPriorityId, AccountProjectMilestoneId, IsReOpen
            ' and IsDisabled are plain value types, so they are always sent and can never be set
            ' to NULL through this method.
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AccountTaskTypeId,Integer)
            If (Duration.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Duration.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' Apart from TaskName and TaskDescription, the string arguments (DurationUnit,
            ' EstimatedTimeSpentUnit and TaskCode) turn Nothing into DBNull instead of throwing.
            If (DurationUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DurationUnit,String)
            End If
            If (DeadlineDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DeadlineDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CompletedPercent.HasValue = true) Then
                ' Being a Byte, the value is limited to 0 to 255 by its type alone; no other range
                ' check is made here.
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CompletedPercent.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Completed,Boolean)
            If (IsParentTask.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IsParentTask.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IsForAllEmployees.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IsForAllEmployees.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(AccountPriorityId,Integer)
            If (TaskStatusId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TaskStatusId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(AccountProjectMilestoneId,Long)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(IsReOpen,Boolean)
            If (CreatedOn.HasValue = true) Then
                ' Both timestamps come from the caller and no default time is supplied here, so an
                ' empty CreatedOn or ModifiedOn stores NULL.
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EstimatedCost.HasValue = true) Then
                ' Sent as SQL float, a double-precision binary value, so the stored cost keeps the
                ' Double's precision and no more.
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EstimatedCost.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EstimatedTimeSpent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EstimatedTimeSpent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EstimatedTimeSpentUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EstimatedTimeSpentUnit,String)
            End If
            If (IsBillable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(IsBillable.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(IsDisabled,Boolean)
            If (AccountBillingRateId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(AccountBillingRateId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (IsForAllProjectTask.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(IsForAllProjectTask.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TaskCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TaskCode,String)
            End If
            If (AccountProjectTaskTemplateId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(AccountProjectTaskTemplateId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' Applies the same open-if-needed, close-if-opened rule as Delete, here to the INSERT
            ' command's connection, which is the shared one.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The server reports 1 for a successful insert; the new row's key is not returned
                ' to the caller.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Restores a connection that was closed on entry, even if the insert fails, for
                ' example on a constraint violation.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Rewrites one database row, found by its key, from individual values and returns the
        ''' affected-row count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AccountProjectId As Integer, ByVal ParentAccountProjectTaskId As Global.System.Nullable(Of Long), ByVal TaskName As String, ByVal TaskDescription As String, ByVal AccountTaskTypeId As Integer, ByVal Duration As Global.System.Nullable(Of Integer), ByVal DurationUnit As String, ByVal DeadlineDate As Global.System.Nullable(Of Date), ByVal CompletedPercent As Global.System.Nullable(Of Byte), ByVal Completed As Boolean, ByVal IsParentTask As Global.System.Nullable(Of Boolean), ByVal IsForAllEmployees As Global.System.Nullable(Of Boolean), ByVal AccountPriorityId As Integer, ByVal TaskStatusId As Global.System.Nullable(Of Integer), ByVal AccountProjectMilestoneId As Long, ByVal IsReOpen As Boolean, ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal EstimatedCost As Global.System.Nullable(Of Double), ByVal EstimatedTimeSpent As Global.System.Nullable(Of Double), ByVal EstimatedTimeSpentUnit As String, ByVal IsBillable As Global.System.Nullable(Of Boolean), ByVal IsDisabled As Boolean, ByVal AccountBillingRateId As Global.System.Nullable(Of Integer), ByVal IsForAllProjectTask As Global.System.Nullable(Of Boolean), ByVal TaskCode As String, ByVal AccountProjectTaskTemplateId As Global.System.Nullable(Of Integer), ByVal Original_AccountProjectTaskId As Long) As Integer
            ' Positions 0 to 28 follow the same column order as the INSERT, so the value loading
            ' below mirrors Insert step for step; position 29 is the key used in the WHERE clause.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountProjectId,Integer)
            If (ParentAccountProjectTaskId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ParentAccountProjectTaskId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' These are the same null checks as in Insert. If one throws, earlier values stay on
            ' the shared UPDATE command until the next call or batch update overwrites them.
            If (TaskName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaskName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TaskName,String)
            End If
            If (TaskDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaskDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TaskDescription,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AccountTaskTypeId,Integer)
            If (Duration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Duration.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DurationUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DurationUnit,String)
            End If
            If (DeadlineDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DeadlineDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CompletedPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CompletedPercent.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Completed,Boolean)
            If (IsParentTask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IsParentTask.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IsForAllEmployees.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IsForAllEmployees.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AccountPriorityId,Integer)
            If (TaskStatusId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TaskStatusId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            ' Non-nullable here too, so a milestone id must always be passed and this column
            ' cannot be cleared to NULL through this method.
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AccountProjectMilestoneId,Long)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IsReOpen,Boolean)
            ' Every column is rewritten, so passing Nothing for CreatedOn or CreatedByEmployeeId
            ' clears the stored values; pass the loaded values to keep them.
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EstimatedCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EstimatedCost.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EstimatedTimeSpent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EstimatedTimeSpent.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EstimatedTimeSpentUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(EstimatedTimeSpentUnit,String)
            End If
            If (IsBillable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(IsBillable.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(IsDisabled,Boolean)
            If (AccountBillingRateId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(AccountBillingRateId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (IsForAllProjectTask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(IsForAllProjectTask.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TaskCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TaskCode,String)
            End If
            If (AccountProjectTaskTemplateId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(AccountProjectTaskTemplateId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' Picks the row by key. For example, with 17 here only the row whose
            ' AccountProjectTaskId is 17 changes, and if none exists the call returns 0 without
            ' raising an error.
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_AccountProjectTaskId,Long)
            ' Opens and restores the connection the same way as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count is 1 when the key matched and 0 otherwise; the SET clause itself
                ' changes nothing in this number.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Leaves the connection as the caller had it, closed or open, even when the UPDATE
                ' throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
