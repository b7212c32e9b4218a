' Reads and writes rows of the AccountEmployeeTimeOff database table for a typed data set. It uses
' one SqlDataAdapter and an array of seven further SqlCommand objects, all created on first use
' and all sharing one SqlConnection. Query methods point the adapter's SelectCommand at one array
' entry, set that entry's parameters by position, and fill either a given or a new
' AccountEmployeeTimeOffDataTable. Write methods work in one of two ways: they hand changed rows
' to the adapter, which picks the insert, update or delete command from each row's state, or they
' set one command's parameters and run it directly with ExecuteNonQuery. When a direct command
' finds the connection closed, it opens it and closes it again afterwards, so a connection the
' caller already opened is left open.
Namespace AccountEmployeeTimeOffTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountEmployeeTimeOffTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first read of Adapter, and holds the table mapping plus the delete, insert
        ''' and update commands. Each query method replaces its SelectCommand with an entry of
        ''' CommandCollection, so the select command in place is whichever query ran last.
        ''' WithEvents allows this class to attach handlers to adapter events through Handles
        ''' clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command this class creates. It stays Nothing until Connection is first
        ''' read or assigned, so creating an instance never touches configuration or the database.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Seven commands with indices 0 to 6, built on the first read of CommandCollection.
        ''' Methods address them by fixed index, so inserting or reordering entries in
        ''' InitCommandCollection silently points those methods at the wrong statement.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. Of the methods here, only Fill reads it; the GetData
        ''' methods always start from a new, empty table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' By default, Fill empties the caller's table before loading, so repeated calls
            ' replace the rows instead of piling them up.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Creating the adapter lazily also creates the connection lazily, because
                ' InitAdapter reads Connection for each command it builds.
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
                ' The configuration entry is read only when a command first needs the connection,
                ' so an instance whose Connection is set before any use never reads it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The new connection is stored before Adapter and CommandCollection are read
                ' below. Those reads may run InitAdapter or InitCommandCollection for the first
                ' time, and those methods read Connection, so any commands built now already
                ' receive this value.
                Me._connection = value
                ' Each adapter command is repointed only if it exists. After InitAdapter, the
                ' delete, insert and update commands are all present.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Select commands live in CommandCollection, not on the adapter. Walking the whole
                ' array therefore also repoints whichever entry Adapter.SelectCommand currently
                ' refers to, so queries, direct commands and row updates all keep using the same
                ' connection.
                Dim i As Integer = 0
                ' Reading CommandCollection here builds the array if it does not exist yet, so
                ' assigning a connection always leaves all seven commands created.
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
                ' Built on first access, like Adapter. Because InitCommandCollection reads
                ' Connection, the first access can also create the connection from configuration.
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
                ' Only the parameterless Fill consults this value; GetData and the GetDataBy
                ' methods ignore it.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Runs once per instance, on the first read of Adapter. It sets up the table mapping
            ' and the three row-update commands; the select command is left for each query method
            ' to supply.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Fill names the first result set "Table", and this mapping sends those rows into the
            ' data set's AccountEmployeeTimeOff table. Every column maps to the same name, so
            ' results are matched by column name. That is why the SELECT statements in
            ' CommandCollection can list their columns in different orders and still fill the same
            ' table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AccountEmployeeTimeOff"
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeOffId", "AccountEmployeeTimeOffId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountTimeOffTypeId", "AccountTimeOffTypeId")
            tableMapping.ColumnMappings.Add("Earned", "Earned")
            tableMapping.ColumnMappings.Add("Consume", "Consume")
            tableMapping.ColumnMappings.Add("Available", "Available")
            tableMapping.ColumnMappings.Add("LastEarnedDate", "LastEarnedDate")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("CarryForward", "CarryForward")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicyId", "AccountTimeOffPolicyId")
            tableMapping.ColumnMappings.Add("LastResetDate", "LastResetDate")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Used by Adapter.Update for rows in the Deleted state, and called directly by Delete
            ' with a caller-supplied key.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountEmployeeTimeOff] WHERE (([AccountEmployeeTimeOffId] = @Origin"& _ 
                "al_AccountEmployeeTimeOffId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Takes the key from the row's Original version, so a row is deleted by the key it had
            ' when it was loaded, even if that key was edited in memory before the row was
            ' removed.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeOffId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Writes all fifteen columns, including AccountEmployeeTimeOffId. The key therefore
            ' comes from the caller or the row, not from the database.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountEmployeeTimeOff] ([AccountEmployeeTimeOffId], [AccountEmploye"& _ 
                "eId], [AccountId], [AccountTimeOffTypeId], [Earned], [Consume], [Available], [La"& _ 
                "stEarnedDate], [CreatedByEmployeeId], [CreatedOn], [ModifiedByEmployeeId], [Modi"& _ 
                "fiedOn], [CarryForward], [AccountTimeOffPolicyId], [LastResetDate]) VALUES (@Acc"& _ 
                "ountEmployeeTimeOffId, @AccountEmployeeId, @AccountId, @AccountTimeOffTypeId, @E"& _ 
                "arned, @Consume, @Available, @LastEarnedDate, @CreatedByEmployeeId, @CreatedOn, "& _ 
                "@ModifiedByEmployeeId, @ModifiedOn, @CarryForward, @AccountTimeOffPolicyId, @Las"& _ 
                "tResetDate)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' This parameter order is the order in which Insert fills indices 0 to 14. Adding,
            ' removing or moving one parameter shifts every later index and puts values into the
            ' wrong columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeOffId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Earned", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Earned", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consume", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consume", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Available", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastEarnedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastEarnedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarryForward", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarryForward", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastResetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastResetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Sets every column, including the key, from the row's current values. The WHERE
            ' clause compares only the original key, so no other column is checked against what
            ' the database holds; whatever values the row carries overwrite the stored row.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountEmployeeTimeOff] SET [AccountEmployeeTimeOffId] = @AccountEmployee"& _ 
                "TimeOffId, [AccountEmployeeId] = @AccountEmployeeId, [AccountId] = @AccountId, ["& _ 
                "AccountTimeOffTypeId] = @AccountTimeOffTypeId, [Earned] = @Earned, [Consume] = @"& _ 
                "Consume, [Available] = @Available, [LastEarnedDate] = @LastEarnedDate, [CreatedB"& _ 
                "yEmployeeId] = @CreatedByEmployeeId, [CreatedOn] = @CreatedOn, [ModifiedByEmploy"& _ 
                "eeId] = @ModifiedByEmployeeId, [ModifiedOn] = @ModifiedOn, [CarryForward] = @Car"& _ 
                "ryForward, [AccountTimeOffPolicyId] = @AccountTimeOffPolicyId, [LastResetDate] ="& _ 
                " @LastResetDate WHERE (([AccountEmployeeTimeOffId] = @Original_AccountEmployeeTi"& _ 
                "meOffId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indices 0 to 14 follow the same column order as the insert command, and Update fills
            ' them by index in that order.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeOffId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Earned", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Earned", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consume", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consume", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Available", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastEarnedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastEarnedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarryForward", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarryForward", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastResetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastResetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 15 is the only parameter that reads the Original row version, which lets an
            ' update change the key itself. When the key was not edited, the same Guid is sent
            ' here and at index 0, and the key column is rewritten with its own value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeOffId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' ConfigurationManager returns Nothing when no LiveConnectionString entry exists, so
            ' reading ConnectionString on the next line then throws NullReferenceException the
            ' first time a connection is needed.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the 6 is the upper bound, not the length, so this array has seven
            ' slots, indices 0 through 6.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 returns every row of the table with no filter; Fill and GetData use it. On a
            ' large table this loads every employee's balances at once.
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeTimeOffId, AccountEmployeeId, AccountId, AccountT"& _ 
                "imeOffTypeId, Earned, Consume, Available, LastEarnedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Cr"& _ 
                "eatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, CarryForward, Ac"& _ 
                "countTimeOffPolicyId, LastResetDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTimeO"& _ 
                "ff"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1 returns the rows of one employee. The columns are listed in a different
            ' order from index 0, which is harmless because the mapping matches columns by name.
            Me._commandCollection(1).CommandText = "SELECT     AccountEmployeeId, AccountEmployeeTimeOffId, AccountId, AccountT"& _ 
                "imeOffPolicyId, AccountTimeOffTypeId, Available, CarryForward, Consume, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "               CreatedByEmployeeId, CreatedOn, Earned, LastEarnedDate, Modifie"& _ 
                "dByEmployeeId, ModifiedOn, LastResetDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTim"& _ 
                "eOff"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' GetDataByAccountEmployeeId sets this parameter by position 0; the size 4 is the byte
            ' width of an int.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2 narrows index 1 to one time-off type, so the result holds that employee's
            ' rows for the given AccountTimeOffTypeId only.
            Me._commandCollection(2).CommandText = "SELECT     AccountEmployeeTimeOffId, AccountEmployeeId, AccountId, AccountT"& _ 
                "imeOffTypeId, Earned, Consume, Available, LastEarnedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Cr"& _ 
                "eatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, CarryForward, Ac"& _ 
                "countTimeOffPolicyId, LastResetDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTimeO"& _ 
                "ff"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (Account"& _ 
                "TimeOffTypeId = @AccountTimeOffTypeId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Position 0 is the employee and position 1 is the type;
            ' GetDataByAccountEmployeeIdAndAccountTimeOffTypeId assigns values in exactly this
            ' order.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3 looks rows up by AccountEmployeeTimeOffId, the same column the delete and
            ' update commands use in their WHERE clauses. When no row has the key, the result is
            ' an empty table rather than an error.
            Me._commandCollection(3).CommandText = "SELECT     AccountEmployeeId, AccountEmployeeTimeOffId, AccountId, AccountT"& _ 
                "imeOffPolicyId, AccountTimeOffTypeId, Available, CarryForward, Consume, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "               CreatedByEmployeeId, CreatedOn, Earned, LastEarnedDate, Modifie"& _ 
                "dByEmployeeId, ModifiedOn, LastResetDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTim"& _ 
                "eOff"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeTimeOffId = @AccountEmployeeTimeOffId"& _ 
                ")"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeOffId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Index 4 adds a policy filter to index 2, so a row matches only when employee, type
            ' and policy are all equal to the arguments.
            Me._commandCollection(4).CommandText = "SELECT     AccountEmployeeId, AccountEmployeeTimeOffId, AccountId, AccountT"& _ 
                "imeOffPolicyId, AccountTimeOffTypeId, Available, CarryForward, Consume, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "               CreatedByEmployeeId, CreatedOn, Earned, LastEarnedDate, Modifie"& _ 
                "dByEmployeeId, ModifiedOn, LastResetDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTim"& _ 
                "eOff"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (Account"& _ 
                "TimeOffTypeId = @AccountTimeOffTypeId) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (AccountTimeOffPoli"& _ 
                "cyId = @AccountTimeOffPolicyId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' Three positional parameters: 0 employee, 1 type, 2 policy. They are filled in that
            ' order by GetDataByEmployeeIdAndTimeOffTypeIdAndPolicyId.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Index 5 adds one row for each AccountEmployee of the given account whose
            ' AccountTimeOffPolicyId is not null. Each new row gets the given time-off type, the
            ' employee's own policy, and zero in Earned, Consume, Available and CarryForward.
            ' AccountEmployeeTimeOffId and the other unlisted columns are not supplied, so their
            ' values come from how the table itself defines them.
            Me._commandCollection(5).CommandText = "INSERT INTO AccountEmployeeTimeOff "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(AccountEmployeeId, AccountId, AccountTimeO"& _ 
                "ffTypeId, Earned, Consume,Available, AccountTimeOffPolicyId,CarryForward)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select"& _ 
                " AccountEmployee.AccountEmployeeId, AccountEmployee.AccountId, @AccountTimeOffTy"& _ 
                "peId, 0, 0, 0, AccountEmployee.AccountTimeOffPolicyId, 0  from AccountEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where"& _ 
                " AccountTimeOffPolicyId is not null And AccountId = @AccountId"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            ' These parameters have no source column, so they are never bound to a data row. They
            ' receive values only in InsertEmployeeTimeOffForNewTimeOffType, with position 0 the
            ' type and position 1 the account.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Index 6 changes only the policy of one row, found by key, and leaves balances and
            ' dates untouched.
            Me._commandCollection(6).CommandText = "UPDATE    AccountEmployeeTimeOff"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              AccountTimeOffPolicyId = @AccountTi"& _ 
                "meOffPolicyId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeTimeOffId = @Original_AccountEmp"& _ 
                "loyeeTimeOffId)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Reads the Original row version, matching the key handling of the adapter's update
            ' command, although UpdateAccountTimeOffPolicyId sets the value directly.
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeOffId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable) As Integer
            ' Selects command 0 on the shared adapter, so a later Update on the adapter keeps this
            ' as its select command until another query replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill turned off, rows already in dataTable stay, and the fetched
            ' rows are loaded alongside them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens a closed connection itself and closes it again afterwards, so no
            ' explicit open is needed here. The return value is the number of rows loaded; for
            ' example, a table of 5 rows returns 5.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable
            ' Uses the same unfiltered query as Fill, but always into a new table, so the caller
            ' never has to clear anything and ClearBeforeFill plays no part.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable()
            ' The row count Fill returns is discarded; callers read the count from the returned
            ' table's Rows instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable
            ' Points the adapter at command 1 and sets its only parameter. The value stays on the
            ' shared command after the call until the next call overwrites it.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable()
            ' An employee with no time-off rows yields an empty table, not Nothing.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeIdAndAccountTimeOffTypeId(ByVal AccountEmployeeId As Integer, ByVal AccountTimeOffTypeId As System.Guid) As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable
            ' Sets both parameters of command 2 by position, employee first and type second,
            ' matching the order in which InitCommandCollection added them.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimeOffTypeId,System.Guid)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable()
            ' Fills a new table, so each call returns only the rows matching this employee and
            ' type.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeTimeOffId(ByVal AccountEmployeeTimeOffId As System.Guid) As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable
            ' Command 3 finds rows by key. The Guid is passed as is, and an unknown key gives an
            ' empty table.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeOffId,System.Guid)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable()
            ' Callers that expect one row should check Rows.Count before indexing, since the
            ' result can be empty.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEmployeeIdAndTimeOffTypeIdAndPolicyId(ByVal AccountEmployeeId As Integer, ByVal AccountTimeOffTypeId As System.Guid, ByVal AccountTimeOffPolicyId As System.Guid) As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable
            ' Command 4 needs all three values. A row whose policy differs from the argument is
            ' left out even when employee and type match.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimeOffTypeId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountTimeOffPolicyId,System.Guid)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable()
            ' Returns a new table holding only rows where all three columns equal the arguments.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffDataTable) As Integer
            ' The adapter runs the insert, update or delete command for each row according to its
            ' RowState, and skips unchanged rows. The return value counts the rows written. An
            ' update or delete that affects no database row raises DBConcurrencyException, for
            ' example when the row was removed in the database after being loaded.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountEmployeeTimeOff) As Integer
            ' Takes the table named AccountEmployeeTimeOff out of the data set and saves its
            ' changes with the same per-row logic as the table overload.
            Return Me.Adapter.Update(dataSet, "AccountEmployeeTimeOff")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the adapter processes it like any row
            ' list. A row in the Unchanged state writes nothing and returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Saves only the given rows. They must carry the AccountEmployeeTimeOff columns,
            ' because the commands bind parameters by those column names.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AccountEmployeeTimeOffId As System.Guid) As Integer
            ' Runs the adapter's delete command directly with a caller-supplied key, bypassing row
            ' states.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountEmployeeTimeOffId,System.Guid)
            ' Recording the state lets the Finally block restore it: a connection the caller
            ' opened beforehand stays open afterwards, and one that was closed is closed again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' A bitwise test of the Open flag; only a connection without that flag is opened here.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the rows affected: 1 when a row has the key, 0 when none has it. Unlike
                ' the row-based Update, a result of 0 raises no exception, so callers must check
                ' the number themselves.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only a connection this call opened, and does so even when ExecuteNonQuery
                ' throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AccountEmployeeTimeOffId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer, ByVal AccountTimeOffTypeId As System.Guid, ByVal Earned As Global.System.Nullable(Of Double), ByVal Consume As Global.System.Nullable(Of Double), ByVal Available As Global.System.Nullable(Of Double), ByVal LastEarnedDate As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal CarryForward As Global.System.Nullable(Of Double), ByVal AccountTimeOffPolicyId As System.Guid, ByVal LastResetDate As Global.System.Nullable(Of Date)) As Integer
            ' Each argument goes into the parameter at the same index as in InitAdapter's insert
            ' list, starting with the caller-chosen key at index 0.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountEmployeeTimeOffId,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(AccountId,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(AccountTimeOffTypeId,System.Guid)
            ' A Nothing nullable is sent as DBNull so the column stores NULL. For example, Earned
            ' = 2.5 stores 2.5, while Earned = Nothing stores NULL rather than 0.
            If (Earned.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Earned.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Consume.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Consume.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Available.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Available.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LastEarnedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LastEarnedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (CarryForward.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CarryForward.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' AccountTimeOffPolicyId is a plain Guid here, so this method always writes a policy
            ' value and cannot store NULL in that column.
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(AccountTimeOffPolicyId,System.Guid)
            If (LastResetDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LastResetDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' Handles the connection the same way as Delete: it is opened only when closed, and
            ' closed again in the Finally block only if this call opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the affected row count reported by the server, normally 1 for this
                ' single-row INSERT. A duplicate key or other constraint failure surfaces as a
                ' SqlException.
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
        Public Overloads Overridable Function Update(ByVal AccountEmployeeTimeOffId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer, ByVal AccountTimeOffTypeId As System.Guid, ByVal Earned As Global.System.Nullable(Of Double), ByVal Consume As Global.System.Nullable(Of Double), ByVal Available As Global.System.Nullable(Of Double), ByVal LastEarnedDate As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal CarryForward As Global.System.Nullable(Of Double), ByVal AccountTimeOffPolicyId As System.Guid, ByVal LastResetDate As Global.System.Nullable(Of Date), ByVal Original_AccountEmployeeTimeOffId As System.Guid) As Integer
            ' Indices 0 to 14 give the values the row will have afterwards. A key at index 0 that
            ' differs from Original_AccountEmployeeTimeOffId moves the row to that new key.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountEmployeeTimeOffId,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AccountId,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AccountTimeOffTypeId,System.Guid)
            ' NULL handling matches Insert: each Nothing nullable becomes DBNull, so passing
            ' Nothing clears that column rather than leaving it unchanged.
            If (Earned.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Earned.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Consume.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Consume.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Available.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Available.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LastEarnedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LastEarnedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (CarryForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CarryForward.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' The policy is a plain Guid, so this method always overwrites the stored policy with
            ' the value given.
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(AccountTimeOffPolicyId,System.Guid)
            If (LastResetDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LastResetDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' Only this value locates the row; nothing else is compared, so the update applies
            ' regardless of what the other stored columns currently hold.
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AccountEmployeeTimeOffId,System.Guid)
            ' Opens and restores the connection the same way as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns 0 when no row has the original key; nothing is raised in that case.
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer, ByVal AccountTimeOffTypeId As System.Guid, ByVal Earned As Global.System.Nullable(Of Double), ByVal Consume As Global.System.Nullable(Of Double), ByVal Available As Global.System.Nullable(Of Double), ByVal LastEarnedDate As Global.System.Nullable(Of Date), ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal CarryForward As Global.System.Nullable(Of Double), ByVal AccountTimeOffPolicyId As System.Guid, ByVal LastResetDate As Global.System.Nullable(Of Date), ByVal Original_AccountEmployeeTimeOffId As System.Guid) As Integer
            ' Forwards to the sixteen-argument Update, passing Original_AccountEmployeeTimeOffId
            ' both as the new key and as the search key. The key is written back with its own
            ' value, and only the other fourteen columns change.
            Return Me.Update(Original_AccountEmployeeTimeOffId, AccountEmployeeId, AccountId, AccountTimeOffTypeId, Earned, Consume, Available, LastEarnedDate, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, CarryForward, AccountTimeOffPolicyId, LastResetDate, Original_AccountEmployeeTimeOffId)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertEmployeeTimeOffForNewTimeOffType(ByVal AccountTimeOffTypeId As System.Guid, ByVal AccountId As Integer) As Integer
            ' Runs its command directly instead of through the adapter, so Adapter.SelectCommand
            ' and the adapter's own commands are left as they were.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            ' Parameter 0 is the new time-off type and parameter 1 the account, in the order
            ' InitCommandCollection added them.
            command.Parameters(0).Value = CType(AccountTimeOffTypeId,System.Guid)
            command.Parameters(1).Value = CType(AccountId,Integer)
            ' Handles the connection like the other direct calls: it is opened only when closed,
            ' and closed again afterwards only in that case.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows inserted. For example, an account with three
                ' employees, two of them with a policy, yields 2; an account where no employee has
                ' a policy yields 0. The statement does not check for existing rows, so calling it
                ' twice for the same type inserts a second set.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' The value is returned after the Finally block has run, so the connection is already
            ' restored when the caller receives the count.
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateAccountTimeOffPolicyId(ByVal AccountTimeOffPolicyId As System.Guid, ByVal Original_AccountEmployeeTimeOffId As System.Guid) As Integer
            ' Uses command 6, which changes only AccountTimeOffPolicyId, leaving the balances and
            ' dates of the row as they are.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            ' The new policy goes in position 0 and the row key in position 1, the order in which
            ' InitCommandCollection added them.
            command.Parameters(0).Value = CType(AccountTimeOffPolicyId,System.Guid)
            command.Parameters(1).Value = CType(Original_AccountEmployeeTimeOffId,System.Guid)
            ' Same connection handling as the other direct commands: opened only when closed, and
            ' closed afterwards only if this call opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns 1 when a row has the given key and 0 when none does; a result of 0
                ' raises no exception.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Returned after the Finally block, so a connection opened by this call is already
            ' closed when the count reaches the caller.
            Return returnValue
        End Function
    End Class
    
End Namespace
