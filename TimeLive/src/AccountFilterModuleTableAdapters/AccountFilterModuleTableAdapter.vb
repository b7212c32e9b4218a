' Provides typed database access to the AccountFilterModule table: reading rows into an
' AccountFilterModuleDataTable, and writing inserts, updates and deletes back through one
' SqlDataAdapter. The connection, the adapter with its insert, update and delete commands, and an
' array of three select commands are each built lazily on first use, and all of them share one
' SqlConnection. Each read method puts one of the select commands into the adapter's SelectCommand
' slot, fills its parameters by index and runs Fill. The direct Insert, Update and Delete methods
' set command parameters by position and run the command themselves, opening the connection only
' when it is not already open. Because every call on an instance reuses the same command objects
' and parameter values, calls on one instance must not overlap.
Namespace AccountFilterModuleTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountFilterModuleTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Shared by every read and write method; its SelectCommand is swapped on each query call,
        ''' so it only ever holds the command used by the latest read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection used by every command of this adapter; it is created on first access,
        ''' and replacing it through the Connection property repoints all commands already built.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Three select commands: index 0 reads all rows, index 1 filters by AccountFilterModuleId,
        ''' and index 2 filters by SystemFilterModuleId and AccountEmployeeId. The read methods
        ''' depend on these fixed positions.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading, so the table holds only the
        ''' rows from this query rather than an accumulation.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so repeated Fill calls on the same table replace its rows
            ' instead of adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Builds the adapter and its insert, update and delete commands only on first
                ' access; every later access returns the same instance.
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
                ' Lazily creates the connection from configuration; a connection assigned through
                ' the setter beforehand is kept and never replaced here.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Storing the new value first matters: reading Adapter below may run InitAdapter,
                ' which reads Connection, and it must see this new connection rather than build a
                ' default one.
                Me._connection = value
                ' Each command that exists is moved to the new connection so that later writes and
                ' reads do not keep using the old one.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may build the select commands now, already using the
                ' new connection; the loop then assigns it again to each of them, which is
                ' harmless.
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
                ' The select commands are created on first use and reused; their parameter values
                ' persist between calls until the next read method overwrites them.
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
                ' Read by Fill only; GetData and the other Get methods always load into a new,
                ' empty table, so this flag does not affect them.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter once. The order matters: each command takes Me.Connection, which
            ' creates the connection on first use if none was assigned.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Result sets arrive under the default source name "Table"; this mapping sends them
            ' into the AccountFilterModule table of the typed data set.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AccountFilterModule"
            ' Each column maps to a DataTable column of the same name, so column order in a select
            ' statement does not matter, but a renamed or missing column would not land in the
            ' typed column.
            tableMapping.ColumnMappings.Add("AccountFilterModuleId", "AccountFilterModuleId")
            tableMapping.ColumnMappings.Add("SystemFilterModuleId", "SystemFilterModuleId")
            tableMapping.ColumnMappings.Add("SystemFilterModuleFieldId", "SystemFilterModuleFieldId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("AccountFilterModuleName", "AccountFilterModuleName")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("AccountFilterModuleDefaultName", "AccountFilterModuleDefaultName")
            tableMapping.ColumnMappings.Add("AccountFilterModuleText", "AccountFilterModuleText")
            ' Without this mapping, Fill and Update on the typed table would not match the default
            ' source table name to the AccountFilterModule table.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete matches only on the key column, so a row is removed whatever its other
            ' columns hold in the database; there is no check of the other values for concurrent
            ' changes.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountFilterModule] WHERE (([AccountFilterModuleId] = @Original_Ac"& _ 
                "countFilterModuleId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Takes its value from the row's Original version, so a row whose key was edited in
            ' memory is still deleted by the key it was loaded with.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert writes all twelve columns, including the key, so callers must supply
            ' AccountFilterModuleId themselves; nothing here creates it.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Parameter names in the statement match the parameters added below by name; the
            ' Insert method, however, sets them by position, so the Add order must keep following
            ' this column list.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountFilterModule] ([AccountFilterModuleId], [SystemFilterModuleId"& _ 
                "], [SystemFilterModuleFieldId], [AccountId], [AccountEmployeeId], [AccountFilter"& _ 
                "ModuleName], [CreatedOn], [CreatedByEmployeeId], [ModifiedOn], [ModifiedByEmploy"& _ 
                "eeId], [AccountFilterModuleDefaultName], [AccountFilterModuleText]) VALUES (@Acc"& _ 
                "ountFilterModuleId, @SystemFilterModuleId, @SystemFilterModuleFieldId, @AccountI"& _ 
                "d, @AccountEmployeeId, @AccountFilterModuleName, @CreatedOn, @CreatedByEmployeeI"& _ 
                "d, @ModifiedOn, @ModifiedByEmployeeId, @AccountFilterModuleDefaultName, @Account"& _ 
                "FilterModuleText)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets the provider take the size from the value. Each insert parameter reads
            ' the row's Current version, that is, the values as edited in memory.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleFieldId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleFieldId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' NVarChar parameters with size 0 send the whole string; any length limit comes from
            ' the database column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The two DateTime and two employee id columns may be null in the row;
            ' DataAdapter.Update then sends DBNull through these parameters.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleDefaultName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleDefaultName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update rewrites every column, the key included, and picks the row to change by
            ' the key's original value.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Example: a row loaded with key A whose key was changed in memory to B is saved as
            ' SET AccountFilterModuleId = B ... WHERE AccountFilterModuleId = A.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountFilterModule] SET [AccountFilterModuleId] = @AccountFilterModuleId"& _ 
                ", [SystemFilterModuleId] = @SystemFilterModuleId, [SystemFilterModuleFieldId] = "& _ 
                "@SystemFilterModuleFieldId, [AccountId] = @AccountId, [AccountEmployeeId] = @Acc"& _ 
                "ountEmployeeId, [AccountFilterModuleName] = @AccountFilterModuleName, [CreatedOn"& _ 
                "] = @CreatedOn, [CreatedByEmployeeId] = @CreatedByEmployeeId, [ModifiedOn] = @Mo"& _ 
                "difiedOn, [ModifiedByEmployeeId] = @ModifiedByEmployeeId, [AccountFilterModuleDe"& _ 
                "faultName] = @AccountFilterModuleDefaultName, [AccountFilterModuleText] = @Accou"& _ 
                "ntFilterModuleText WHERE (([AccountFilterModuleId] = @Original_AccountFilterModu"& _ 
                "leId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 11 carry the Current values in the same order as the SET list; the
            ' direct Update method relies on these positions.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleFieldId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleFieldId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleDefaultName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleDefaultName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Parameter 12 is the only one bound to the Original row version; it identifies which
            ' database row to change.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Called only from the Connection getter, and only while no connection has been set.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' If the named entry is absent from configuration, the indexer returns Nothing and
            ' reading ConnectionString throws, so the first database access fails there.
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 2 gives three slots, indexes 0 to 2.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            ' Index 0: the unfiltered select used by Fill and GetData.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The carriage returns, line feeds and spacing inside the SQL text are only whitespace
            ' to the server and change nothing in the query.
            Me._commandCollection(0).CommandText = "SELECT     AccountFilterModuleId, SystemFilterModuleId, SystemFilterModuleFieldId"& _ 
                ", AccountId, AccountEmployeeId, AccountFilterModuleName, CreatedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, AccountFilterModuleD"& _ 
                "efaultName, AccountFilterModuleText"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountFilterModule"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Index 1: select by primary key, used by GetDataByAccountFilterModuleId.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Lists the same twelve columns as index 0 in a different order; the name-based
            ' mapping makes the order irrelevant.
            Me._commandCollection(1).CommandText = "SELECT     AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModule"& _ 
                "Id, AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmploye"& _ 
                "eId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedOn, ModifiedByEmployeeId, ModifiedOn, SystemFilterModuleFieldId, S"& _ 
                "ystemFilterModuleId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountFilterModule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountFilterModuleId = @Acco"& _ 
                "untFilterModuleId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Size 16 is the byte width of a uniqueidentifier; GetDataByAccountFilterModuleId
            ' fills this parameter as Parameters(0).
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 2: select by system filter module and employee, used by
            ' GetDataBySystemFilterModuleIdandAccountEmployeeId.
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Both conditions must hold, so the result is the rows of one employee for one system
            ' filter module; it may hold zero, one or more rows.
            Me._commandCollection(2).CommandText = "SELECT     AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModule"& _ 
                "Id, AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmploye"& _ 
                "eId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedOn, ModifiedByEmployeeId, ModifiedOn, SystemFilterModuleFieldId, S"& _ 
                "ystemFilterModuleId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountFilterModule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (SystemFilterModuleId = @SystemF"& _ 
                "ilterModuleId) AND (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Position 0 in this command; the calling method sets it first.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Position 1, size 4 being the byte width of an int; the calling method sets it
            ' second.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountFilterModule.AccountFilterModuleDataTable) As Integer
            ' Putting the unfiltered command into the shared adapter replaces whatever filtered
            ' select a previous call left there.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With clearing turned off, rows are added to those already in the table, and rows
            ' whose key is already present are updated in place by the key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows loaded; DataAdapter.Fill opens a closed connection itself
            ' and closes it again afterwards.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountFilterModule.AccountFilterModuleDataTable
            ' Always loads into a new table, so ClearBeforeFill plays no part and the caller gets
            ' only the rows of this query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountFilterModule.AccountFilterModuleDataTable = New AccountFilterModule.AccountFilterModuleDataTable()
            ' The row count from Fill is discarded; callers check the returned table's Rows.Count
            ' instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountFilterModuleId(ByVal AccountFilterModuleId As Global.System.Guid) As AccountFilterModule.AccountFilterModuleDataTable
            ' Selects the by-key command; its one parameter is set next, before Fill runs.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The value stays on the shared command after the call, but every later call to this
            ' method overwrites it first.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountFilterModuleId,Global.System.Guid)
            Dim dataTable As AccountFilterModule.AccountFilterModuleDataTable = New AccountFilterModule.AccountFilterModuleDataTable()
            ' An unknown key yields an empty table, not Nothing and not an exception.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySystemFilterModuleIdandAccountEmployeeId(ByVal SystemFilterModuleId As Global.System.Guid, ByVal AccountEmployeeId As Integer) As AccountFilterModule.AccountFilterModuleDataTable
            ' Selects the two-condition command; both parameters are set by position before Fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Position 0 is SystemFilterModuleId, matching the order of the parameters added in
            ' InitCommandCollection.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,Global.System.Guid)
            ' Position 1 is AccountEmployeeId; swapping these two positions would send each value
            ' to the wrong condition.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountFilterModule.AccountFilterModuleDataTable = New AccountFilterModule.AccountFilterModuleDataTable()
            ' Returns every matching row; an empty table means this employee has no saved filter
            ' for that module.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountFilterModule.AccountFilterModuleDataTable) As Integer
            ' DataAdapter.Update runs the insert, update or delete command for each row according
            ' to its RowState and skips unchanged rows. It returns the count of rows affected; an
            ' update or delete that affects no row raises a concurrency error.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountFilterModule) As Integer
            ' Saves only the AccountFilterModule table of the data set, using the same per-row
            ' dispatch as the table overload.
            Return Me.Adapter.Update(dataSet, "AccountFilterModule")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it goes through the same row-array
            ' path as the overload below.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows may come from any table, but the commands expect the twelve AccountFilterModule
            ' columns by name, so rows lacking them fail.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AccountFilterModuleId As Global.System.Guid) As Integer
            ' Position 0 is the only delete parameter; it is filled from the argument here instead
            ' of from a row's Original version.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountFilterModuleId,Global.System.Guid)
            ' Remembering the prior state lets the Finally block leave a connection the caller
            ' opened still open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The bitwise test treats any state that includes the Open flag as open; in any other
            ' state the connection is opened here.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted: 0 when no row has that key.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only a connection that was Closed on entry, so the caller's own open
                ' connection, or a transaction on it, is left as it was; this runs even when the
                ' command throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AccountFilterModuleId As Global.System.Guid, ByVal SystemFilterModuleId As Global.System.Guid, ByVal SystemFilterModuleFieldId As Global.System.Guid, ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer, ByVal AccountFilterModuleName As String, ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountFilterModuleDefaultName As String, ByVal AccountFilterModuleText As String) As Integer
            ' The three keys and two integer ids cannot be null: Guid and Integer arguments always
            ' carry a value and go straight into positions 0 to 4.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountFilterModuleId,Global.System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(SystemFilterModuleId,Global.System.Guid)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(SystemFilterModuleFieldId,Global.System.Guid)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(AccountId,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AccountEmployeeId,Integer)
            ' A string argument of Nothing is stored as database NULL; an empty string is sent as
            ' an empty string and does not become NULL.
            If (AccountFilterModuleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AccountFilterModuleName,String)
            End If
            ' Each Nullable argument without a value becomes DBNull; for example CreatedOn =
            ' Nothing stores NULL in CreatedOn, while a set date is sent as it is.
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AccountFilterModuleDefaultName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AccountFilterModuleDefaultName,String)
            End If
            If (AccountFilterModuleText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(AccountFilterModuleText,String)
            End If
            ' Same open-only-if-needed pattern as Delete, here on the insert command's connection,
            ' which is the shared connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the count of rows inserted; a key that already exists makes the database
                ' reject the insert, and the exception passes to the caller after the Finally
                ' block runs.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' A connection that was closed on entry is closed again whether the insert
                ' succeeds or throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AccountFilterModuleId As Global.System.Guid, ByVal SystemFilterModuleId As Global.System.Guid, ByVal SystemFilterModuleFieldId As Global.System.Guid, ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer, ByVal AccountFilterModuleName As String, ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountFilterModuleDefaultName As String, ByVal AccountFilterModuleText As String, ByVal Original_AccountFilterModuleId As Global.System.Guid) As Integer
            ' Positions 0 to 11 receive the new column values in SET-list order, the new key
            ' first; position 12 below picks the row to change.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountFilterModuleId,Global.System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SystemFilterModuleId,Global.System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SystemFilterModuleFieldId,Global.System.Guid)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AccountId,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AccountEmployeeId,Integer)
            ' As in Insert, Nothing strings and Nullable arguments without a value become DBNull,
            ' so passing Nothing clears that column in the database.
            If (AccountFilterModuleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AccountFilterModuleName,String)
            End If
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AccountFilterModuleDefaultName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AccountFilterModuleDefaultName,String)
            End If
            If (AccountFilterModuleText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AccountFilterModuleText,String)
            End If
            ' Position 12 chooses the row: only the row whose current key equals this argument is
            ' changed, and all twelve columns are overwritten.
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_AccountFilterModuleId,Global.System.Guid)
            ' Restores the connection's prior state afterwards, as in Insert and Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns 0 when no row has the original key, in which case nothing is changed and
                ' no exception is raised.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only when the connection was Closed on entry, even when the update
                ' throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SystemFilterModuleId As Global.System.Guid, ByVal SystemFilterModuleFieldId As Global.System.Guid, ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer, ByVal AccountFilterModuleName As String, ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountFilterModuleDefaultName As String, ByVal AccountFilterModuleText As String, ByVal Original_AccountFilterModuleId As Global.System.Guid) As Integer
            ' Overload without a new key: it passes Original_AccountFilterModuleId as both the new
            ' key and the match key, so the key is written back unchanged and only the other
            ' eleven columns change.
            Return Me.Update(Original_AccountFilterModuleId, SystemFilterModuleId, SystemFilterModuleFieldId, AccountId, AccountEmployeeId, AccountFilterModuleName, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, AccountFilterModuleDefaultName, AccountFilterModuleText, Original_AccountFilterModuleId)
        End Function
    End Class
    
End Namespace
