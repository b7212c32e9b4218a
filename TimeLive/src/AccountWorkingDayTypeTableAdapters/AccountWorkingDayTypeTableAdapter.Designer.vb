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
    Public Class AccountWorkingDayTypeTableAdapter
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
            tableMapping.DataSetTable = "AccountWorkingDayType"
            tableMapping.ColumnMappings.Add("AccountWorkingDayTypeId", "AccountWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountWorkingDayType", "AccountWorkingDayType")
            tableMapping.ColumnMappings.Add("WeekStartDay", "WeekStartDay")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("MasterWorkingDayTypeId", "MasterWorkingDayTypeId")
            tableMapping.ColumnMappings.Add("MinimumHoursPerDay", "MinimumHoursPerDay")
            tableMapping.ColumnMappings.Add("MaximumHoursPerDay", "MaximumHoursPerDay")
            tableMapping.ColumnMappings.Add("MinimumHoursPerWeek", "MinimumHoursPerWeek")
            tableMapping.ColumnMappings.Add("MaximumHoursPerWeek", "MaximumHoursPerWeek")
            tableMapping.ColumnMappings.Add("HoursPerDay", "HoursPerDay")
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
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountWorkingDayType] WHERE (([AccountWorkingDayTypeId] = @Origina"& _ 
                "l_AccountWorkingDayTypeId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountWorkingDayType] ([AccountWorkingDayTypeId], [AccountId], [Ac"& _ 
                "countWorkingDayType], [WeekStartDay], [CreatedByEmployeeId], [CreatedOn], [Modif"& _ 
                "iedByEmployeeId], [ModifiedOn], [IsDisabled], [MasterWorkingDayTypeId], [Minimum"& _ 
                "HoursPerDay], [MaximumHoursPerDay], [MinimumHoursPerWeek], [MaximumHoursPerWeek]"& _ 
                ", [HoursPerDay], [AccountTimesheetPeriodTypeId], [TimesheetOverdueAfterDays], [M"& _ 
                "inimumPercentagePerDay], [MaximumPercentagePerDay], [MinimumPercentagePerWeek], "& _ 
                "[MaximumPercentagePerWeek], [LockAllPreviousTimesheets], [LockAllFutureTimesheet"& _ 
                "s], [LockPreviousTimesheetPeriods], [LockFutureTimsheetPeriods], [LockPreviousNe"& _ 
                "xtMonthTimesheetOn], [EnableBalanceValidationForTimeOff], [LockAllPeriodExceptPr"& _ 
                "evious], [LockAllPeriodExceptNext]) VALUES (@AccountWorkingDayTypeId, @AccountId"& _ 
                ", @AccountWorkingDayType, @WeekStartDay, @CreatedByEmployeeId, @CreatedOn, @Modif"& _ 
                "iedByEmployeeId, @ModifiedOn, @IsDisabled, @MasterWorkingDayTypeId, @MinimumHour"& _ 
                "sPerDay, @MaximumHoursPerDay, @MinimumHoursPerWeek, @MaximumHoursPerWeek, @Hours"& _ 
                "PerDay, @AccountTimesheetPeriodTypeId, @TimesheetOverdueAfterDays, @MinimumPerce"& _ 
                "ntagePerDay, @MaximumPercentagePerDay, @MinimumPercentagePerWeek, @MaximumPercen"& _ 
                "tagePerWeek, @LockAllPreviousTimesheets, @LockAllFutureTimesheets, @LockPreviousT"& _ 
                "imesheetPeriods, @LockFutureTimsheetPeriods, @LockPreviousNextMonthTimesheetOn, "& _ 
                "@EnableBalanceValidationForTimeOff, @LockAllPeriodExceptPrevious, @LockAllPeriodE"& _ 
                "xceptNext)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeekStartDay", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeekStartDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumHoursPerDay", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumHoursPerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumHoursPerDay", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumHoursPerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumHoursPerWeek", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumHoursPerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumHoursPerWeek", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumHoursPerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoursPerDay", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoursPerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimesheetPeriodTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimesheetPeriodTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetOverdueAfterDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetOverdueAfterDays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumPercentagePerDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumPercentagePerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumPercentagePerDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumPercentagePerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumPercentagePerWeek", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumPercentagePerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumPercentagePerWeek", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumPercentagePerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllPreviousTimesheets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllPreviousTimesheets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllFutureTimesheets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllFutureTimesheets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockPreviousTimesheetPeriods", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockPreviousTimesheetPeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockFutureTimsheetPeriods", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockFutureTimsheetPeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockPreviousNextMonthTimesheetOn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockPreviousNextMonthTimesheetOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableBalanceValidationForTimeOff", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableBalanceValidationForTimeOff", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllPeriodExceptPrevious", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllPeriodExceptPrevious", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllPeriodExceptNext", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllPeriodExceptNext", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountWorkingDayType] SET [AccountWorkingDayTypeId] = @AccountWorkingDay"& _ 
                "TypeId, [AccountId] = @AccountId, [AccountWorkingDayType] = @AccountWorkingDayTy"& _ 
                "pe, [WeekStartDay] = @WeekStartDay, [CreatedByEmployeeId] = @CreatedByEmployeeId"& _ 
                ", [CreatedOn] = @CreatedOn, [ModifiedByEmployeeId] = @ModifiedByEmployeeId, [Modi"& _ 
                "fiedOn] = @ModifiedOn, [IsDisabled] = @IsDisabled, [MasterWorkingDayTypeId] = @M"& _ 
                "asterWorkingDayTypeId, [MinimumHoursPerDay] = @MinimumHoursPerDay, [MaximumHoursP"& _ 
                "erDay] = @MaximumHoursPerDay, [MinimumHoursPerWeek] = @MinimumHoursPerWeek, [Maxi"& _ 
                "mumHoursPerWeek] = @MaximumHoursPerWeek, [HoursPerDay] = @HoursPerDay, [AccountTi"& _ 
                "mesheetPeriodTypeId] = @AccountTimesheetPeriodTypeId, [TimesheetOverdueAfterDays]"& _ 
                " = @TimesheetOverdueAfterDays, [MinimumPercentagePerDay] = @MinimumPercentagePerD"& _ 
                "ay, [MaximumPercentagePerDay] = @MaximumPercentagePerDay, [MinimumPercentagePerWe"& _ 
                "ek] = @MinimumPercentagePerWeek, [MaximumPercentagePerWeek] = @MaximumPercentageP"& _ 
                "erWeek, [LockAllPreviousTimesheets] = @LockAllPreviousTimesheets, [LockAllFutureT"& _ 
                "imesheets] = @LockAllFutureTimesheets, [LockPreviousTimesheetPeriods] = @LockPrev"& _ 
                "iousTimesheetPeriods, [LockFutureTimsheetPeriods] = @LockFutureTimsheetPeriods, ["& _ 
                "LockPreviousNextMonthTimesheetOn] = @LockPreviousNextMonthTimesheetOn, [EnableBal"& _ 
                "anceValidationForTimeOff] = @EnableBalanceValidationForTimeOff, [LockAllPeriodExc"& _ 
                "eptPrevious] = @LockAllPeriodExceptPrevious, [LockAllPeriodExceptNext] = @LockAll"& _ 
                "PeriodExceptNext WHERE (([AccountWorkingDayTypeId] = @Original_AccountWorkingDayT"& _ 
                "ypeId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeekStartDay", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeekStartDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumHoursPerDay", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumHoursPerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumHoursPerDay", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumHoursPerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumHoursPerWeek", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumHoursPerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumHoursPerWeek", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumHoursPerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoursPerDay", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoursPerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimesheetPeriodTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimesheetPeriodTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimesheetOverdueAfterDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimesheetOverdueAfterDays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumPercentagePerDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumPercentagePerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumPercentagePerDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumPercentagePerDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumPercentagePerWeek", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinimumPercentagePerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumPercentagePerWeek", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumPercentagePerWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllPreviousTimesheets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllPreviousTimesheets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllFutureTimesheets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllFutureTimesheets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockPreviousTimesheetPeriods", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockPreviousTimesheetPeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockFutureTimsheetPeriods", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockFutureTimsheetPeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockPreviousNextMonthTimesheetOn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockPreviousNextMonthTimesheetOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableBalanceValidationForTimeOff", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableBalanceValidationForTimeOff", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllPeriodExceptPrevious", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllPeriodExceptPrevious", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LockAllPeriodExceptNext", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LockAllPeriodExceptNext", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountWorkingDayTypeId, AccountId, AccountWorkingDayType, WeekStartDay, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayTypeId, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, MaximumHoursPerWeek, HoursPerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTimesheetPeriodTypeId, TimesheetOverdueAfterDays, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MaximumPercentagePerWeek, LockAllPreviousTimesheets, LockAllFutureTimesheets, LockPreviousTimesheetPeriods, LockFutureTimsheetPeriods, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LockPreviousNextMonthTimesheetOn, EnableBalanceValidationForTimeOff, LockAllPeriodExceptPrevious, LockAllPeriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountWorkingDayType"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountId, AccountTimesheetPeriodTypeId, AccountWorkingDayType, AccountWorkingDayTypeId, CreatedByEmployeeId, CreatedOn, HoursPerDay, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LockAllFutureTimesheets, LockAllPreviousTimesheets, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPreviousTimesheetPeriods, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayTypeId, MaximumHoursPerDay, MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, MinimumHoursPerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWeek, ModifiedByEmployeeId, ModifiedOn, TimesheetOverdueAfterDays, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WeekStartDay, EnableBalanceValidationForTimeOff, LockAllPeriodExceptPrevious, LockAllPeriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountId, AccountTimesheetPeriodTypeId, AccountWorkingDayType, AccountWorkingDayTypeId, CreatedByEmployeeId, CreatedOn, HoursPerDay, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LockAllFutureTimesheets, LockAllPreviousTimesheets, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPreviousTimesheetPeriods, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayTypeId, MaximumHoursPerDay, MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, MinimumHoursPerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWeek, ModifiedByEmployeeId, ModifiedOn, TimesheetOverdueAfterDays, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WeekStartDay, EnableBalanceValidationForTimeOff, LockAllPeriodExceptPrevious, LockAllPeriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId) AND (IsDisabled <> 1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (AccountId = @AccountId) AND (AccountWorkingDayTypeId = @AccountWorkingDayTypeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY AccountWorkingDayType"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     AccountId, AccountTimesheetPeriodTypeId, AccountWorkingDayType, AccountWorkingDayTypeId, CreatedByEmployeeId, CreatedOn, HoursPerDay, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LockAllFutureTimesheets, LockAllPreviousTimesheets, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, LockPreviousTimesheetPeriods, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayTypeId, MaximumHoursPerDay, MaximumHoursPerWeek, MaximumPercentagePerDay, MaximumPercentagePerWeek, MinimumHoursPerDay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MinimumHoursPerWeek, MinimumPercentagePerDay, MinimumPercentagePerWeek, ModifiedByEmployeeId, ModifiedOn, TimesheetOverdueAfterDays, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WeekStartDay, EnableBalanceValidationForTimeOff, LockAllPeriodExceptPrevious, LockAllPeriodExceptNext"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountWorkingDayTypeId = @AccountWorkingDayTypeId)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     AccountId, AccountWorkingDayType, AccountWorkingDayTypeId, CreatedByEmployeeId, CreatedOn, HoursPerDay, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayTypeId, MaximumHoursPerDay, MaximumHoursPerWeek, MinimumHoursPerDay, MinimumHoursPerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ModifiedByEmployeeId, ModifiedOn, WeekStartDay, AccountTimesheetPeriodTypeId, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MaximumPercentagePerWeek"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (MasterWorkingDayTypeId = @MasterWorkingDayTypeId) AND (AccountId = @AccountId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterWorkingDayTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterWorkingDayTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "INSERT INTO AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (AccountId, AccountWorkingDayType, HoursPerDay, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MaximumHoursPerWeek, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, MaximumPercentagePerWeek,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WeekStartDay, CreatedByEmployeeId, ModifiedByEmployeeId, IsDisabled, MasterWorkingDayTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTimesheetPeriodTypeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT     @AccountId AS Expr1, MasterWorkingDayType, HoursPerDay, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MaximumHoursPerWeek, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, MaximumPercentagePerWeek,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WeekStartDay, @AccountEmployeeId AS Expr2, @AccountEmployeeId AS Expr3, 0 AS Expr4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayTypeId,(Select AccountTimesheetPeriodTypeId From AccountTimesheetPeriodType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Where MasterTimesheetPeriodTypeId = 2 And AccountId = @AccountId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         MasterWorkingDayType"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE    AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SET              AccountTimesheetPeriodTypeId = AccountTimesheetPeriodType.AccountTimesheetPeriodTypeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountWorkingDayType INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTimesheetPeriodType ON AccountWorkingDayType.AccountId = AccountTimesheetPeriodType.AccountId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountWorkingDayType.AccountId = @AccountId) AND (AccountTimesheetPeriodType.MasterTimesheetPeriodTypeId = 2)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE    AccountWorkingDayType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SET              WeekStartDay = ISNULL(AccountPreferences.WeekStartDay, 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountPreferences INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountWorkingDayType ON AccountPreferences.AccountId = AccountWorkingDayType.AccountId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      MasterWorkingDayType ON AccountWorkingDayType.MasterWorkingDayTypeId = MasterWorkingDayType.MasterWorkingDayTypeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountPreferences.AccountId = @AccountId)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountWorkingDayType.AccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable = New AccountWorkingDayType.AccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As AccountWorkingDayType.AccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable = New AccountWorkingDayType.AccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdAndIsDisabled(ByVal AccountId As Integer, ByVal AccountWorkingDayTypeId As System.Guid) As AccountWorkingDayType.AccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountWorkingDayTypeId,System.Guid)
            Dim dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable = New AccountWorkingDayType.AccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountWorkingDayTypeId(ByVal AccountWorkingDayTypeId As System.Guid) As AccountWorkingDayType.AccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountWorkingDayTypeId,System.Guid)
            Dim dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable = New AccountWorkingDayType.AccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByMasterWorkingDayTypeIdAndAccountId(ByVal MasterWorkingDayTypeId As Global.System.Nullable(Of System.Guid), ByVal AccountId As Integer) As AccountWorkingDayType.AccountWorkingDayTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (MasterWorkingDayTypeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(MasterWorkingDayTypeId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountId,Integer)
            Dim dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable = New AccountWorkingDayType.AccountWorkingDayTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountWorkingDayType.AccountWorkingDayTypeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountWorkingDayType) As Integer
            Return Me.Adapter.Update(dataSet, "AccountWorkingDayType")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AccountWorkingDayTypeId As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountWorkingDayTypeId,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AccountWorkingDayTypeId As System.Guid, ByVal AccountId As Integer, ByVal AccountWorkingDayType As String, ByVal WeekStartDay As Byte, ByVal CreatedByEmployeeId As Integer, ByVal CreatedOn As Date, ByVal ModifiedByEmployeeId As Integer, ByVal ModifiedOn As Date, ByVal IsDisabled As Global.System.Nullable(Of Boolean), ByVal MasterWorkingDayTypeId As Global.System.Nullable(Of System.Guid), ByVal MinimumHoursPerDay As Double, ByVal MaximumHoursPerDay As Double, ByVal MinimumHoursPerWeek As Double, ByVal MaximumHoursPerWeek As Double, ByVal HoursPerDay As Double, ByVal AccountTimesheetPeriodTypeId As Global.System.Nullable(Of System.Guid), ByVal TimesheetOverdueAfterDays As Global.System.Nullable(Of Short), ByVal MinimumPercentagePerDay As Global.System.Nullable(Of Integer), ByVal MaximumPercentagePerDay As Global.System.Nullable(Of Integer), ByVal MinimumPercentagePerWeek As Global.System.Nullable(Of Integer), ByVal MaximumPercentagePerWeek As Global.System.Nullable(Of Integer), ByVal LockAllPreviousTimesheets As Global.System.Nullable(Of Boolean), ByVal LockAllFutureTimesheets As Global.System.Nullable(Of Boolean), ByVal LockPreviousTimesheetPeriods As Global.System.Nullable(Of Integer), ByVal LockFutureTimsheetPeriods As Global.System.Nullable(Of Integer), ByVal LockPreviousNextMonthTimesheetOn As Global.System.Nullable(Of Integer), ByVal EnableBalanceValidationForTimeOff As Global.System.Nullable(Of Boolean), ByVal LockAllPeriodExceptPrevious As Global.System.Nullable(Of Integer), ByVal LockAllPeriodExceptNext As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountWorkingDayTypeId,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AccountId,Integer)
            If (AccountWorkingDayType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountWorkingDayType")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AccountWorkingDayType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(WeekStartDay,Byte)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CreatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ModifiedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ModifiedOn,Date)
            If (IsDisabled.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IsDisabled.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MasterWorkingDayTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MasterWorkingDayTypeId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(MinimumHoursPerDay,Double)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(MaximumHoursPerDay,Double)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(MinimumHoursPerWeek,Double)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(MaximumHoursPerWeek,Double)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(HoursPerDay,Double)
            If (AccountTimesheetPeriodTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(AccountTimesheetPeriodTypeId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TimesheetOverdueAfterDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TimesheetOverdueAfterDays.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MinimumPercentagePerDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MinimumPercentagePerDay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MaximumPercentagePerDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MaximumPercentagePerDay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MinimumPercentagePerWeek.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MinimumPercentagePerWeek.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MaximumPercentagePerWeek.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MaximumPercentagePerWeek.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LockAllPreviousTimesheets.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LockAllPreviousTimesheets.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LockAllFutureTimesheets.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LockAllFutureTimesheets.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LockPreviousTimesheetPeriods.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LockPreviousTimesheetPeriods.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (LockFutureTimsheetPeriods.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LockFutureTimsheetPeriods.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (LockPreviousNextMonthTimesheetOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(LockPreviousNextMonthTimesheetOn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (EnableBalanceValidationForTimeOff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(EnableBalanceValidationForTimeOff.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LockAllPeriodExceptPrevious.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(LockAllPeriodExceptPrevious.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LockAllPeriodExceptNext.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LockAllPeriodExceptNext.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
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
        Public Overloads Overridable Function Update(ByVal AccountWorkingDayTypeId As System.Guid, ByVal AccountId As Integer, ByVal AccountWorkingDayType As String, ByVal WeekStartDay As Byte, ByVal CreatedByEmployeeId As Integer, ByVal CreatedOn As Date, ByVal ModifiedByEmployeeId As Integer, ByVal ModifiedOn As Date, ByVal IsDisabled As Global.System.Nullable(Of Boolean), ByVal MasterWorkingDayTypeId As Global.System.Nullable(Of System.Guid), ByVal MinimumHoursPerDay As Double, ByVal MaximumHoursPerDay As Double, ByVal MinimumHoursPerWeek As Double, ByVal MaximumHoursPerWeek As Double, ByVal HoursPerDay As Double, ByVal AccountTimesheetPeriodTypeId As Global.System.Nullable(Of System.Guid), ByVal TimesheetOverdueAfterDays As Global.System.Nullable(Of Short), ByVal MinimumPercentagePerDay As Global.System.Nullable(Of Integer), ByVal MaximumPercentagePerDay As Global.System.Nullable(Of Integer), ByVal MinimumPercentagePerWeek As Global.System.Nullable(Of Integer), ByVal MaximumPercentagePerWeek As Global.System.Nullable(Of Integer), ByVal LockAllPreviousTimesheets As Global.System.Nullable(Of Boolean), ByVal LockAllFutureTimesheets As Global.System.Nullable(Of Boolean), ByVal LockPreviousTimesheetPeriods As Global.System.Nullable(Of Integer), ByVal LockFutureTimsheetPeriods As Global.System.Nullable(Of Integer), ByVal LockPreviousNextMonthTimesheetOn As Global.System.Nullable(Of Integer), ByVal EnableBalanceValidationForTimeOff As Global.System.Nullable(Of Boolean), ByVal LockAllPeriodExceptPrevious As Global.System.Nullable(Of Integer), ByVal LockAllPeriodExceptNext As Global.System.Nullable(Of Integer), ByVal Original_AccountWorkingDayTypeId As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountWorkingDayTypeId,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AccountId,Integer)
            If (AccountWorkingDayType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountWorkingDayType")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AccountWorkingDayType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(WeekStartDay,Byte)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ModifiedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ModifiedOn,Date)
            If (IsDisabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IsDisabled.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MasterWorkingDayTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MasterWorkingDayTypeId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MinimumHoursPerDay,Double)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MaximumHoursPerDay,Double)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MinimumHoursPerWeek,Double)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MaximumHoursPerWeek,Double)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(HoursPerDay,Double)
            If (AccountTimesheetPeriodTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AccountTimesheetPeriodTypeId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TimesheetOverdueAfterDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TimesheetOverdueAfterDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MinimumPercentagePerDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MinimumPercentagePerDay.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MaximumPercentagePerDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MaximumPercentagePerDay.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MinimumPercentagePerWeek.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MinimumPercentagePerWeek.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MaximumPercentagePerWeek.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MaximumPercentagePerWeek.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LockAllPreviousTimesheets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(LockAllPreviousTimesheets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LockAllFutureTimesheets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(LockAllFutureTimesheets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LockPreviousTimesheetPeriods.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(LockPreviousTimesheetPeriods.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (LockFutureTimsheetPeriods.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(LockFutureTimsheetPeriods.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (LockPreviousNextMonthTimesheetOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(LockPreviousNextMonthTimesheetOn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (EnableBalanceValidationForTimeOff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(EnableBalanceValidationForTimeOff.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LockAllPeriodExceptPrevious.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(LockAllPeriodExceptPrevious.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LockAllPeriodExceptNext.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(LockAllPeriodExceptNext.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_AccountWorkingDayTypeId,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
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
        Public Overloads Overridable Function Update(ByVal AccountId As Integer, ByVal AccountWorkingDayType As String, ByVal WeekStartDay As Byte, ByVal CreatedByEmployeeId As Integer, ByVal CreatedOn As Date, ByVal ModifiedByEmployeeId As Integer, ByVal ModifiedOn As Date, ByVal IsDisabled As Global.System.Nullable(Of Boolean), ByVal MasterWorkingDayTypeId As Global.System.Nullable(Of System.Guid), ByVal MinimumHoursPerDay As Double, ByVal MaximumHoursPerDay As Double, ByVal MinimumHoursPerWeek As Double, ByVal MaximumHoursPerWeek As Double, ByVal HoursPerDay As Double, ByVal AccountTimesheetPeriodTypeId As Global.System.Nullable(Of System.Guid), ByVal TimesheetOverdueAfterDays As Global.System.Nullable(Of Short), ByVal MinimumPercentagePerDay As Global.System.Nullable(Of Integer), ByVal MaximumPercentagePerDay As Global.System.Nullable(Of Integer), ByVal MinimumPercentagePerWeek As Global.System.Nullable(Of Integer), ByVal MaximumPercentagePerWeek As Global.System.Nullable(Of Integer), ByVal LockAllPreviousTimesheets As Global.System.Nullable(Of Boolean), ByVal LockAllFutureTimesheets As Global.System.Nullable(Of Boolean), ByVal LockPreviousTimesheetPeriods As Global.System.Nullable(Of Integer), ByVal LockFutureTimsheetPeriods As Global.System.Nullable(Of Integer), ByVal LockPreviousNextMonthTimesheetOn As Global.System.Nullable(Of Integer), ByVal EnableBalanceValidationForTimeOff As Global.System.Nullable(Of Boolean), ByVal LockAllPeriodExceptPrevious As Global.System.Nullable(Of Integer), ByVal LockAllPeriodExceptNext As Global.System.Nullable(Of Integer), ByVal Original_AccountWorkingDayTypeId As System.Guid) As Integer
            Return Me.Update(Original_AccountWorkingDayTypeId, AccountId, AccountWorkingDayType, WeekStartDay, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, IsDisabled, MasterWorkingDayTypeId, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, MaximumHoursPerWeek, HoursPerDay, AccountTimesheetPeriodTypeId, TimesheetOverdueAfterDays, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, MaximumPercentagePerWeek, LockAllPreviousTimesheets, LockAllFutureTimesheets, LockPreviousTimesheetPeriods, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, EnableBalanceValidationForTimeOff, LockAllPeriodExceptPrevious, LockAllPeriodExceptNext, Original_AccountWorkingDayTypeId)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertDefault(ByVal AccountId As String, ByVal AccountEmployeeId As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (AccountId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountId")
            Else
                command.Parameters(0).Value = CType(AccountId,String)
            End If
            If (AccountEmployeeId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountEmployeeId")
            Else
                command.Parameters(1).Value = CType(AccountEmployeeId,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateAccountTimesheetPeriodTypeId(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery(ByVal AccountId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(AccountId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
