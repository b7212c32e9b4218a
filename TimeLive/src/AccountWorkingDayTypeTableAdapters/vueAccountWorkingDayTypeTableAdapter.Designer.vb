Namespace AccountWorkingDayTypeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountWorkingDayTypeTableAdapter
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
            tableMapping.DataSetTable = "vueAccountWorkingDayType"
            tableMapping.ColumnMappings.Add("AccountWorkingDayTypeId", "AccountWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountWorkingDayType", "AccountWorkingDayType")
            tableMapping.ColumnMappings.Add("WeekStartDay", "WeekStartDay")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("WorkingDay", "WorkingDay")
            tableMapping.ColumnMappings.Add("MasterWorkingDayTypeId", "MasterWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("SQLServerWeekDayNo", "SQLServerWeekDayNo")
            tableMapping.ColumnMappings.Add("MinimumHoursPerDay", "MinimumHoursPerDay")
            tableMapping.ColumnMappings.Add("MaximumHoursPerDay", "MaximumHoursPerDay")
            tableMapping.ColumnMappings.Add("MinimumHoursPerWeek", "MinimumHoursPerWeek")
            tableMapping.ColumnMappings.Add("MaximumHoursPerWeek", "MaximumHoursPerWeek")
            tableMapping.ColumnMappings.Add("HoursPerDay", "HoursPerDay")
            tableMapping.ColumnMappings.Add("SystemTimesheetPeriodTypeId", "SystemTimesheetPeriodTypeId")
            tableMapping.ColumnMappings.Add("SystemInitialDaysOfThePeriodId", "SystemInitialDaysOfThePeriodId")
            tableMapping.ColumnMappings.Add("InitialDayOfTheMonth", "InitialDayOfTheMonth")
            tableMapping.ColumnMappings.Add("SystemTimesheetPeriodType", "SystemTimesheetPeriodType")
            tableMapping.ColumnMappings.Add("SystemInitialDaysOfThePeriod", "SystemInitialDaysOfThePeriod")
            tableMapping.ColumnMappings.Add("SystemInitialDayOfFirstPeriod", "SystemInitialDayOfFirstPeriod")
            tableMapping.ColumnMappings.Add("SystemInitialDayOfLastPeriod", "SystemInitialDayOfLastPeriod")
            tableMapping.ColumnMappings.Add("AccountTimesheetPeriodTypeId", "AccountTimesheetPeriodTypeId")
            tableMapping.ColumnMappings.Add("TimesheetOverdueAfterDays", "TimesheetOverdueAfterDays")
            tableMapping.ColumnMappings.Add("MinimumPercentagePerDay", "MinimumPercentagePerDay")
            tableMapping.ColumnMappings.Add("MaximumPercentagePerDay", "MaximumPercentagePerDay")
            tableMapping.ColumnMappings.Add("MinimumPercentagePerWeek", "MinimumPercentagePerWeek")
            tableMapping.ColumnMappings.Add("MaximumPercentagePerWeek", "MaximumPercentagePerWeek")
            tableMapping.ColumnMappings.Add("LockAllPreviousTimesheets", "LockAllPreviousTimesheets")
            tableMapping.ColumnMappings.Add("LockAllFutureTimesheets", "LockAllFutureTimesheets")
            tableMapping.ColumnMappings.Add("LockPreviousTimesheetPeriods", "LockPreviousTimesheetPeriods")
            tableMapping.ColumnMappings.Add("LockFutureTimsheetPeriods", "LockFutureTimsheetPeriods")
            tableMapping.ColumnMappings.Add("LockPreviousNextMonthTimesheetOn", "LockPreviousNextMonthTimesheetOn")
            tableMapping.ColumnMappings.Add("EnableBalanceValidationForTimeOff", "EnableBalanceValidationForTimeOff")
            tableMapping.ColumnMappings.Add("LockAllPeriodExceptPrevious", "LockAllPeriodExceptPrevious")
            tableMapping.ColumnMappings.Add("LockAllPeriodExceptNext", "LockAllPeriodExceptNext")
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
            Me._commandCollection(0).CommandText = "SELECT     AccountWorkingDayTypeId, AccountId, AccountWorkingDayType, WeekStartD"& _ 
                "ay, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, IsDisabled,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      WorkingDay, MasterWorkingDayTypeId, SQ"& _ 
                "LServerWeekDayNo, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, M"& _ 
                "aximumHoursPerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      HoursPerDay, SystemTimesheetPeriodType"& _ 
                "Id, SystemInitialDaysOfThePeriodId, InitialDayOfTheMonth, SystemTimesheetPeriodTy"& _ 
                "pe, SystemInitialDaysOfThePeriod, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemInitialDayOfFirstPeri"& _ 
                "od, SystemInitialDayOfLastPeriod, AccountTimesheetPeriodTypeId, TimesheetOverdueA"& _ 
                "fterDays, MinimumPercentagePerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      MaximumPercentagePerDay, MinimumPer"& _ 
                "centagePerWeek, MaximumPercentagePerWeek, LockAllPreviousTimesheets, LockAllFutur"& _ 
                "eTimesheets, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockPreviousTimesheetPeriods, LockFutureTimsheetPeriods, LockPreviousNext"& _ 
                "MonthTimesheetOn, EnableBalanceValidationForTimeOff, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockAllPeriodExceptPrevious"& _ 
                ", LockAllPeriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountWorkingDa"& _ 
                "yType"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountId, AccountTimesheetPeriodTypeId, AccountWorkingDayType, Accoun"& _ 
                "tWorkingDayTypeId, CreatedByEmployeeId, CreatedOn, HoursPerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      InitialDayOfTheMonth, IsDisabled, LockAllFutureTimesheets, LockAllPreviousT"& _ 
                "imesheets, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "    LockPreviousTimesheetPeriods, MasterWorkingDayTypeId, MaximumHoursPerDay, Max"& _ 
                "imumHoursPerWeek, MaximumPercentagePerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      MaximumPercentagePerWeek,"& _ 
                " MinimumHoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercent"& _ 
                "agePerWeek, ModifiedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ModifiedOn, SQLServerWeekDayNo, SystemIni"& _ 
                "tialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemInitialDaysOfThePeriod,"& _ 
                " SystemInitialDaysOfThePeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemTimesheetPeriodType, Sy"& _ 
                "stemTimesheetPeriodTypeId, TimesheetOverdueAfterDays, WeekStartDay, WorkingDay, "& _ 
                "EnableBalanceValidationForTimeOff, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockAllPeriodExceptPrevious, LockAllP"& _ 
                "eriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "  (AccountId = @AccountId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY AccountWork"& _ 
                "ingDayType"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountId, AccountTimesheetPeriodTypeId, AccountWorkingDayType, Accoun"& _ 
                "tWorkingDayTypeId, CreatedByEmployeeId, CreatedOn, HoursPerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      InitialDayOfTheMonth, IsDisabled, LockAllFutureTimesheets, LockAllPreviousT"& _ 
                "imesheets, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "    LockPreviousTimesheetPeriods, MasterWorkingDayTypeId, MaximumHoursPerDay, Max"& _ 
                "imumHoursPerWeek, MaximumPercentagePerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      MaximumPercentagePerWeek,"& _ 
                " MinimumHoursPerDay, MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercent"& _ 
                "agePerWeek, ModifiedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ModifiedOn, SQLServerWeekDayNo, SystemIni"& _ 
                "tialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, SystemInitialDaysOfThePeriod,"& _ 
                " SystemInitialDaysOfThePeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemTimesheetPeriodType, Sy"& _ 
                "stemTimesheetPeriodTypeId, TimesheetOverdueAfterDays, WeekStartDay, WorkingDay, "& _ 
                "EnableBalanceValidationForTimeOff, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LockAllPeriodExceptPrevious, LockAllP"& _ 
                "eriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                " (AccountWorkingDayTypeId = @AccountWorkingDayTypeId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable = New AccountWorkingDayType.vueAccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable = New AccountWorkingDayType.vueAccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountWorkingDayTypeId(ByVal AccountWorkingDayTypeId As System.Guid) As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountWorkingDayTypeId,System.Guid)
            Dim dataTable As AccountWorkingDayType.vueAccountWorkingDayTypeDataTable = New AccountWorkingDayType.vueAccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
