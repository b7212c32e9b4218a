' Reads rows of the vueAccountTimesheetPeriodType view from SQL Server into typed
' vueAccountTimesheetPeriodTypeDataTable objects. It can return all rows, or rows filtered by
' account, by account and disabled flag, or by system period type and account. The adapter, the
' connection and the array of four SELECT commands are each built lazily on first access. Building
' the commands pulls in the connection, which comes from the LiveConnectionString configuration
' entry unless one was assigned first. Every query method points the adapter's single
' SelectCommand at one array slot, writes any parameter values by position, and then fills a
' table, so an instance keeps the last query's command and values between calls. Only Fill honours
' ClearBeforeFill; the GetData methods always return a new table.
Option Strict Off
Option Explicit On

Namespace AccountTimesheetPeriodTypeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountTimesheetPeriodTypeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on first use of Adapter; holds the table mapping and whichever
        ''' command the last query method assigned as SelectCommand.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is read or assigned; once set, it is the connection all
        ''' four commands use.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Four SELECT commands in slots 0 to 3. The query methods pick them by index and set
        ''' parameters by index, so the slot order and the parameter order inside each command must
        ''' stay as InitCommandCollection builds them.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read only by Fill; the constructor sets it to true.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With the default of true, Fill starts from an empty table; a caller who sets it
            ' false gets the fetched rows added to what the table already holds.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' InitAdapter sets only the table mapping, with no insert, update or delete
                ' commands; SelectCommand is assigned later by each query method.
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
                ' The first read builds a connection from configuration but does not open it;
                ' Adapter.Fill opens and closes a closed connection itself.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before the loop below because reading CommandCollection may run
                ' InitCommandCollection, which copies Me.Connection into each new command; with
                ' the field already set, those commands get the assigned connection instead of one
                ' built from configuration.
                Me._connection = value
                ' Reading Adapter here can create the adapter. InitAdapter assigns no insert,
                ' delete or update command, so on a freshly built adapter these three branches are
                ' skipped.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Rebinds every prebuilt SELECT command, so later queries run on the newly
                ' assigned connection.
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
                ' Building the commands reads Me.Connection, so the first query also creates the
                ' connection if none was assigned.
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
            ' Builds only the mapping from the result set to the typed table; the query methods
            ' supply the SelectCommand.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name SqlDataAdapter gives the first result set, so every query's rows
            ' map onto the vueAccountTimesheetPeriodType table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vueAccountTimesheetPeriodType"
            ' Each of the fourteen columns maps to a table column of the same name; if a column is
            ' renamed in the view, its mapping here must change too.
            tableMapping.ColumnMappings.Add("AccountTimesheetPeriodTypeId", "AccountTimesheetPeriodTypeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("SystemTimesheetPeriodTypeId", "SystemTimesheetPeriodTypeId")
            tableMapping.ColumnMappings.Add("SystemInitialDaysOfThePeriodId", "SystemInitialDaysOfThePeriodId")
            tableMapping.ColumnMappings.Add("InitialDayOfTheMonth", "InitialDayOfTheMonth")
            tableMapping.ColumnMappings.Add("SystemTimesheetPeriodType", "SystemTimesheetPeriodType")
            tableMapping.ColumnMappings.Add("SystemInitialDaysOfThePeriod", "SystemInitialDaysOfThePeriod")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("SystemInitialDayOfFirstPeriod", "SystemInitialDayOfFirstPeriod")
            tableMapping.ColumnMappings.Add("SystemInitialDayOfLastPeriod", "SystemInitialDayOfLastPeriod")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' If the LiveConnectionString entry is absent, the lookup returns Nothing and reading
            ' ConnectionString throws a NullReferenceException. That happens on the first query,
            ' not at construction.
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 3 gives four slots, 0 through 3, one per query method family.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Slot 0 selects every row of the view with no filter and no ORDER BY; the embedded CR
            ' LF pairs only lay out the SQL text.
            Me._commandCollection(0).CommandText = "SELECT     AccountTimesheetPeriodTypeId, AccountId, SystemTimesheetPeriodTypeId, System"& _ 
                "InitialDaysOfThePeriodId, InitialDayOfTheMonth, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemTimesheetPeriodType, SystemInitialDaysOfThePeriod, CreatedOn,"& _ 
                " CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      System"& _ 
                "InitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountTimesheetPeriodType"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountId, AccountTimesheetPeriodTypeId, CreatedByEmployeeId, CreatedOn, I"& _ 
                "nitialDayOfTheMonth, IsDisabled, ModifiedByEmployeeId, ModifiedOn, SystemInitial"& _ 
                "DayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemInitialDaysOfThePeriod, Sy"& _ 
                "stemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, SystemTimesheetPeriodTy"& _ 
                "peId FROM vueAccountTimesheetPeriodType WHERE (AccountId = @AccountId) ORDER BY "& _ 
                "SystemTimesheetPeriodTypeId"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Size 4 matches SQL int. This is the command's only parameter, so GetDataByAccountId
            ' sets it as Parameters(0), and the rows come back ordered by
            ' SystemTimesheetPeriodTypeId.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' SQL evaluates AND before OR, so this returns the account's rows whose IsDisabled is
            ' not 1, plus the row whose AccountTimesheetPeriodTypeId matches, whatever its account
            ' or IsDisabled value. A row with IsDisabled NULL fails the <> 1 test and can only
            ' appear through the id match.
            Me._commandCollection(2).CommandText = "SELECT     AccountTimesheetPeriodTypeId, AccountId, SystemTimesheetPeriodTypeId, System"& _ 
                "InitialDaysOfThePeriodId, InitialDayOfTheMonth, SystemTimesheetPeriodType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      System"& _ 
                "InitialDaysOfThePeriod, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEm"& _ 
                "ployeeId, IsDisabled, SystemInitialDayOfFirstPeriod, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      System"& _ 
                "InitialDayOfLastPeriod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountTimesheetPeriodType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                "     (AccountId = @AccountId) AND (IsDisabled <> 1) Or AccountTimesheetPeriodTy"& _ 
                "peId = @AccountTimesheetPeriodTypeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY SystemTimesheetPeriodTypeId"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Added second, so GetDataByAccountIdandIsDisabled writes the Guid to Parameters(1);
            ' 16 is the byte size of a uniqueidentifier.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimesheetPeriodTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimesheetPeriodTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3 filters on both the system period type and the account, with no ORDER BY, so
            ' the row order is whatever the server returns.
            Me._commandCollection(3).CommandText = "SELECT AccountId, AccountTimesheetPeriodTypeId, CreatedByEmployeeId, CreatedOn, I"& _ 
                "nitialDayOfTheMonth, IsDisabled, ModifiedByEmployeeId, ModifiedOn, SystemInitial"& _ 
                "DayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemInitialDaysOfThePeriod, Sy"& _ 
                "stemInitialDaysOfThePeriodId, SystemTimesheetPeriodType, SystemTimesheetPeriodTy"& _ 
                "peId FROM vueAccountTimesheetPeriodType WHERE (SystemTimesheetPeriodTypeId = @Sy"& _ 
                "stemTimesheetPeriodTypeId) AND (AccountId = @AccountId)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' SmallInt with size 2 matches the Short argument. It sits at index 0, ahead of
            ' @AccountId, the same order as the method's arguments.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemTimesheetPeriodTypeId", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemTimesheetPeriodTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable) As Integer
            ' Slot 0 becomes the adapter's SelectCommand and remains assigned after the call
            ' returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is false, the caller's existing rows are kept and the fetched
            ' rows are added alongside them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The count is the number of rows the adapter added or refreshed; an empty view gives
            ' 0 and, with clearing on, leaves the table empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable
            ' Unlike Fill, this works on a new empty table, so ClearBeforeFill has no effect here,
            ' and the adapter's row count is discarded.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable = New AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Index 0 is @AccountId, the only parameter of slot 1. An account with no rows gives
            ' back an empty table rather than Nothing.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable = New AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandIsDisabled(ByVal AccountId As Integer, ByVal AccountTimesheetPeriodTypeId As System.Guid) As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable
            ' Slot 2 takes @AccountId at index 0 and @AccountTimesheetPeriodTypeId at index 1. For
            ' example, take account 7 with type A enabled and type B disabled: passing B's id
            ' returns A and B, ordered by SystemTimesheetPeriodTypeId. Passing the id of another
            ' account's row returns A plus that row.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimesheetPeriodTypeId,System.Guid)
            Dim dataTable As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable = New AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySystemTimesheetPeriodTypeIdAndAccountId(ByVal SystemTimesheetPeriodTypeId As Short, ByVal AccountId As Integer) As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable
            ' In slot 3 the parameter order is system period type first, then account, matching
            ' this method's arguments.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' The Short goes into the SmallInt parameter; a type id with no row for the account
            ' yields an empty table.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemTimesheetPeriodTypeId,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountId,Integer)
            Dim dataTable As AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable = New AccountTimesheetPeriodType.vueAccountTimesheetPeriodTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
