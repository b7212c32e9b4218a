Option Strict Off
Option Explicit On

Namespace AccountEmployeeTimeOffTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountEmployeeTimeOffAuditTableAdapter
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
            tableMapping.DataSetTable = "AccountEmployeeTimeOffAudit"
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeOffAuditId", "AccountEmployeeTimeOffAuditId")
            tableMapping.ColumnMappings.Add("AccountTimeOffTypeId", "AccountTimeOffTypeId")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicyId", "AccountTimeOffPolicyId")
            tableMapping.ColumnMappings.Add("SystemEarnPeriodId", "SystemEarnPeriodId")
            tableMapping.ColumnMappings.Add("SystemResetToZeroTypeId", "SystemResetToZeroTypeId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("EffectiveDate", "EffectiveDate")
            tableMapping.ColumnMappings.Add("Earned", "Earned")
            tableMapping.ColumnMappings.Add("Consume", "Consume")
            tableMapping.ColumnMappings.Add("Available", "Available")
            tableMapping.ColumnMappings.Add("CarryForward", "CarryForward")
            tableMapping.ColumnMappings.Add("ResetToHours", "ResetToHours")
            tableMapping.ColumnMappings.Add("EarnHours", "EarnHours")
            tableMapping.ColumnMappings.Add("MaximumAvailable", "MaximumAvailable")
            tableMapping.ColumnMappings.Add("InitialSetToHours", "InitialSetToHours")
            tableMapping.ColumnMappings.Add("LastEarnedDate", "LastEarnedDate")
            tableMapping.ColumnMappings.Add("LastResetDate", "LastResetDate")
            tableMapping.ColumnMappings.Add("BeforeAfterPolicyChange", "BeforeAfterPolicyChange")
            tableMapping.ColumnMappings.Add("AccountTimeOffType", "AccountTimeOffType")
            tableMapping.ColumnMappings.Add("PolicyEarnResetAutidAction", "PolicyEarnResetAutidAction")
            tableMapping.ColumnMappings.Add("PolicyExecutionType", "PolicyExecutionType")
            tableMapping.ColumnMappings.Add("AuditSource", "AuditSource")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicy", "AccountTimeOffPolicy")
            tableMapping.ColumnMappings.Add("SortOrder", "SortOrder")
            tableMapping.ColumnMappings.Add("PolicyExecutedDate", "PolicyExecutedDate")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("SystemEarnPeriod", "SystemEarnPeriod")
            tableMapping.ColumnMappings.Add("SystemResetToZeroType", "SystemResetToZeroType")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountEmployeeTimeOffAudit] WHERE (([AccountEmployeeTimeOffAuditId"& _ 
                "] = @Original_AccountEmployeeTimeOffAuditId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeOffAuditId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffAuditId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountEmployeeTimeOffAudit] ([AccountEmployeeTimeOffAuditId], [Acco"& _ 
                "untTimeOffTypeId], [AccountTimeOffPolicyId], [SystemEarnPeriodId], [SystemResetT"& _ 
                "oZeroTypeId], [AccountEmployeeId], [AccountId], [CreatedByEmployeeId], [Modified"& _ 
                "ByEmployeeId], [EffectiveDate], [Earned], [Consume], [Available], [CarryForward"& _ 
                "], [ResetToHours], [EarnHours], [MaximumAvailable], [InitialSetToHours], [Accoun"& _ 
                "tTimeOffType], [LastEarnedDate], [LastResetDate], [AccountTimeOffPolicy], [Polic"& _ 
                "yExecutedDate], [CreatedOn], [ModifiedOn], [PolicyEarnResetAutidAction], [Policy"& _ 
                "ExecutionType], [AuditSource], [SystemEarnPeriod], [SystemResetToZeroType], [Bef"& _ 
                "oreAfterPolicyChange]) VALUES (@AccountEmployeeTimeOffAuditId, @AccountTimeOffTy"& _ 
                "peId, @AccountTimeOffPolicyId, @SystemEarnPeriodId, @SystemResetToZeroTypeId, @A"& _ 
                "ccountEmployeeId, @AccountId, @CreatedByEmployeeId, @ModifiedByEmployeeId, @Effe"& _ 
                "ctiveDate, @Earned, @Consume, @Available, @CarryForward, @ResetToHours, @EarnHo"& _ 
                "urs, @MaximumAvailable, @InitialSetToHours, @AccountTimeOffType, @LastEarnedDate"& _ 
                ", @LastResetDate, @AccountTimeOffPolicy, @PolicyExecutedDate, @CreatedOn, @Modif"& _ 
                "iedOn, @PolicyEarnResetAutidAction, @PolicyExecutionType, @AuditSource, @SystemE"& _ 
                "arnPeriod, @SystemResetToZeroType, @BeforeAfterPolicyChange)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeOffAuditId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffAuditId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemEarnPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemEarnPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemResetToZeroTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemResetToZeroTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Earned", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Earned", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consume", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consume", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Available", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarryForward", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarryForward", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResetToHours", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResetToHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EarnHours", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EarnHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumAvailable", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumAvailable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialSetToHours", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialSetToHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastEarnedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastEarnedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastResetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastResetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PolicyExecutedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PolicyExecutedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PolicyEarnResetAutidAction", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PolicyEarnResetAutidAction", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PolicyExecutionType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PolicyExecutionType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditSource", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditSource", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemEarnPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemEarnPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemResetToZeroType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemResetToZeroType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BeforeAfterPolicyChange", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BeforeAfterPolicyChange", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountEmployeeTimeOffAudit] SET [AccountEmployeeTimeOffAuditId] = @Acco"& _ 
                "untEmployeeTimeOffAuditId, [AccountTimeOffTypeId] = @AccountTimeOffTypeId, [Acco"& _ 
                "untTimeOffPolicyId] = @AccountTimeOffPolicyId, [SystemEarnPeriodId] = @SystemEar"& _ 
                "nPeriodId, [SystemResetToZeroTypeId] = @SystemResetToZeroTypeId, [AccountEmploye"& _ 
                "eId] = @AccountEmployeeId, [AccountId] = @AccountId, [CreatedByEmployeeId] = @Cr"& _ 
                "eatedByEmployeeId, [ModifiedByEmployeeId] = @ModifiedByEmployeeId, [EffectiveDate"& _ 
                "] = @EffectiveDate, [Earned] = @Earned, [Consume] = @Consume, [Available] = @Ava"& _ 
                "ilable, [CarryForward] = @CarryForward, [ResetToHours] = @ResetToHours, [EarnHour"& _ 
                "s] = @EarnHours, [MaximumAvailable] = @MaximumAvailable, [InitialSetToHours] = @I"& _ 
                "nitialSetToHours, [AccountTimeOffType] = @AccountTimeOffType, [LastEarnedDate] = "& _ 
                "@LastEarnedDate, [LastResetDate] = @LastResetDate, [AccountTimeOffPolicy] = @Acc"& _ 
                "ountTimeOffPolicy, [PolicyExecutedDate] = @PolicyExecutedDate, [CreatedOn] = @Cr"& _ 
                "eatedOn, [ModifiedOn] = @ModifiedOn, [PolicyEarnResetAutidAction] = @PolicyEarnR"& _ 
                "esetAutidAction, [PolicyExecutionType] = @PolicyExecutionType, [AuditSource] = @"& _ 
                "AuditSource, [SystemEarnPeriod] = @SystemEarnPeriod, [SystemResetToZeroType] = @"& _ 
                "SystemResetToZeroType, [BeforeAfterPolicyChange] = @BeforeAfterPolicyChange WHER"& _ 
                "E (([AccountEmployeeTimeOffAuditId] = @Original_AccountEmployeeTimeOffAuditId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeOffAuditId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffAuditId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicyId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemEarnPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemEarnPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemResetToZeroTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemResetToZeroTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Earned", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Earned", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consume", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consume", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Available", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarryForward", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarryForward", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResetToHours", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResetToHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EarnHours", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EarnHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaximumAvailable", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaximumAvailable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialSetToHours", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialSetToHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastEarnedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastEarnedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastResetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastResetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffPolicy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffPolicy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PolicyExecutedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PolicyExecutedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PolicyEarnResetAutidAction", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PolicyEarnResetAutidAction", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PolicyExecutionType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PolicyExecutionType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditSource", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditSource", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemEarnPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemEarnPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemResetToZeroType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemResetToZeroType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BeforeAfterPolicyChange", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BeforeAfterPolicyChange", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountEmployeeTimeOffAuditId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeOffAuditId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeTimeOffAuditId, AccountTimeOffTypeId, AccountTimeOffPolicyId,"& _ 
                " SystemEarnPeriodId, SystemResetToZeroTypeId, AccountEmployeeId, AccountId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CreatedByEmployeeId, Modifi"& _ 
                "edByEmployeeId, EffectiveDate, Earned, Consume, Available, CarryForward, ResetTo"& _ 
                "Hours, EarnHours, MaximumAvailable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      InitialSetToHours, AccountT"& _ 
                "imeOffType, LastEarnedDate, LastResetDate, AccountTimeOffPolicy, SortOrder, Polic"& _ 
                "yExecutedDate, CreatedOn, ModifiedOn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      PolicyEarnResetAuti"& _ 
                "dAction, PolicyExecutionType, AuditSource, SystemEarnPeriod, SystemResetToZeroTy"& _ 
                "pe, BeforeAfterPolicyChange" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         AccountEmployeeTimeOffAudit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORD"& _ 
                "ER BY SortOrder DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountEmployeeId, AccountEmployeeTimeOffAuditId, AccountId, AccountTimeOf"& _ 
                "fPolicy, AccountTimeOffPolicyId, AccountTimeOffType, AccountTimeOffTypeId, Audit"& _ 
                "Source, Available, BeforeAfterPolicyChange, CarryForward, Consume, CreatedByEmpl"& _ 
                "oyeeId, CreatedOn, EarnHours, Earned, EffectiveDate, InitialSetToHours, LastEarne"& _ 
                "dDate, LastResetDate, MaximumAvailable, ModifiedByEmployeeId, ModifiedOn, PolicyE"& _ 
                "arnResetAutidAction, PolicyExecutedDate, PolicyExecutionType, ResetToHours, SortO"& _ 
                "rder, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemResetToZ"& _ 
                "eroTypeId FROM AccountEmployeeTimeOffAudit WHERE (AccountEmployeeId = @AccountEmp"& _ 
                "loyeeId) ORDER BY SortOrder DESC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountEmployeeId, AccountEmployeeTimeOffAuditId, AccountId, AccountTim"& _ 
                "eOffPolicy, AccountTimeOffPolicyId, AccountTimeOffType, AccountTimeOffTypeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AuditSource,"& _ 
                " Available, BeforeAfterPolicyChange, CarryForward, Consume, CreatedByEmployeeId,"& _ 
                " CreatedOn, EarnHours, Earned, EffectiveDate, InitialSetToHours, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LastEarnedDate,"& _ 
                " LastResetDate, MaximumAvailable, ModifiedByEmployeeId, ModifiedOn, PolicyEarnRe"& _ 
                "setAutidAction, PolicyExecutedDate, PolicyExecutionType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ResetToHours, SortO"& _ 
                "rder, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemResetToZ"& _ 
                "eroTypeId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         AccountEmployeeTimeOffAudit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeId "& _ 
                "= @AccountEmployeeId) AND (AccountTimeOffTypeId = @AccountTimeOffTypeId)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER B"& _ 
                "Y SortOrder DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeOffTypeId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeOffTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountEmployeeTimeOffAuditByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeOffTypeIdAndAccountEmployeeId(ByVal AccountEmployeeId As Integer, ByVal AccountTimeOffTypeId As System.Guid) As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimeOffTypeId,System.Guid)
            Dim dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable = New AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountEmployeeTimeOff.AccountEmployeeTimeOffAuditDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountEmployeeTimeOff) As Integer
            Return Me.Adapter.Update(dataSet, "AccountEmployeeTimeOffAudit")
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
        Public Overloads Overridable Function Delete(ByVal Original_AccountEmployeeTimeOffAuditId As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountEmployeeTimeOffAuditId,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal AccountEmployeeTimeOffAuditId As System.Guid, ByVal AccountTimeOffTypeId As System.Guid, ByVal AccountTimeOffPolicyId As Global.System.Nullable(Of System.Guid), ByVal SystemEarnPeriodId As Global.System.Nullable(Of System.Guid), ByVal SystemResetToZeroTypeId As Global.System.Nullable(Of System.Guid), ByVal AccountEmployeeId As Integer, ByVal AccountId As Integer, ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer), ByVal EffectiveDate As Global.System.Nullable(Of Date), ByVal Earned As Global.System.Nullable(Of Double), ByVal Consume As Global.System.Nullable(Of Double), ByVal Available As Global.System.Nullable(Of Double), ByVal CarryForward As Global.System.Nullable(Of Double), ByVal ResetToHours As Global.System.Nullable(Of Double), ByVal EarnHours As Global.System.Nullable(Of Double), ByVal MaximumAvailable As Global.System.Nullable(Of Double), ByVal InitialSetToHours As Global.System.Nullable(Of Double), ByVal AccountTimeOffType As String, ByVal LastEarnedDate As Global.System.Nullable(Of Date), ByVal LastResetDate As Global.System.Nullable(Of Date), ByVal AccountTimeOffPolicy As String, ByVal PolicyExecutedDate As Date, ByVal CreatedOn As Global.System.Nullable(Of Date), ByVal ModifiedOn As Global.System.Nullable(Of Date), ByVal PolicyEarnResetAutidAction As String, ByVal PolicyExecutionType As String, ByVal AuditSource As String, ByVal SystemEarnPeriod As String, ByVal SystemResetToZeroType As String, ByVal BeforeAfterPolicyChange As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountEmployeeTimeOffAuditId,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AccountTimeOffTypeId,System.Guid)
            If (AccountTimeOffPolicyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AccountTimeOffPolicyId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SystemEarnPeriodId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SystemEarnPeriodId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (SystemResetToZeroTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SystemResetToZeroTypeId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(AccountId,Integer)
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EffectiveDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(EffectiveDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Earned.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Earned.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Consume.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Consume.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Available.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Available.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CarryForward.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CarryForward.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ResetToHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ResetToHours.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (EarnHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EarnHours.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MaximumAvailable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MaximumAvailable.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (InitialSetToHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(InitialSetToHours.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeOffType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AccountTimeOffType,String)
            End If
            If (LastEarnedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(LastEarnedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LastResetDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LastResetDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeOffPolicy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AccountTimeOffPolicy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(PolicyExecutedDate,Date)
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PolicyEarnResetAutidAction Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PolicyEarnResetAutidAction,String)
            End If
            If (PolicyExecutionType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PolicyExecutionType,String)
            End If
            If (AuditSource Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(AuditSource,String)
            End If
            If (SystemEarnPeriod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SystemEarnPeriod,String)
            End If
            If (SystemResetToZeroType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SystemResetToZeroType,String)
            End If
            If (BeforeAfterPolicyChange Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BeforeAfterPolicyChange,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal AccountEmployeeTimeOffAuditId As System.Guid,  _
                    ByVal AccountTimeOffTypeId As System.Guid,  _
                    ByVal AccountTimeOffPolicyId As Global.System.Nullable(Of System.Guid),  _
                    ByVal SystemEarnPeriodId As Global.System.Nullable(Of System.Guid),  _
                    ByVal SystemResetToZeroTypeId As Global.System.Nullable(Of System.Guid),  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal EffectiveDate As Global.System.Nullable(Of Date),  _
                    ByVal Earned As Global.System.Nullable(Of Double),  _
                    ByVal Consume As Global.System.Nullable(Of Double),  _
                    ByVal Available As Global.System.Nullable(Of Double),  _
                    ByVal CarryForward As Global.System.Nullable(Of Double),  _
                    ByVal ResetToHours As Global.System.Nullable(Of Double),  _
                    ByVal EarnHours As Global.System.Nullable(Of Double),  _
                    ByVal MaximumAvailable As Global.System.Nullable(Of Double),  _
                    ByVal InitialSetToHours As Global.System.Nullable(Of Double),  _
                    ByVal AccountTimeOffType As String,  _
                    ByVal LastEarnedDate As Global.System.Nullable(Of Date),  _
                    ByVal LastResetDate As Global.System.Nullable(Of Date),  _
                    ByVal AccountTimeOffPolicy As String,  _
                    ByVal PolicyExecutedDate As Date,  _
                    ByVal CreatedOn As Global.System.Nullable(Of Date),  _
                    ByVal ModifiedOn As Global.System.Nullable(Of Date),  _
                    ByVal PolicyEarnResetAutidAction As String,  _
                    ByVal PolicyExecutionType As String,  _
                    ByVal AuditSource As String,  _
                    ByVal SystemEarnPeriod As String,  _
                    ByVal SystemResetToZeroType As String,  _
                    ByVal BeforeAfterPolicyChange As String,  _
                    ByVal Original_AccountEmployeeTimeOffAuditId As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountEmployeeTimeOffAuditId,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AccountTimeOffTypeId,System.Guid)
            If (AccountTimeOffPolicyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AccountTimeOffPolicyId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SystemEarnPeriodId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SystemEarnPeriodId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (SystemResetToZeroTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SystemResetToZeroTypeId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AccountId,Integer)
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EffectiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EffectiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Earned.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Earned.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Consume.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Consume.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Available.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Available.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CarryForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CarryForward.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ResetToHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ResetToHours.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (EarnHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EarnHours.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MaximumAvailable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MaximumAvailable.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (InitialSetToHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(InitialSetToHours.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeOffType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AccountTimeOffType,String)
            End If
            If (LastEarnedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(LastEarnedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LastResetDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LastResetDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeOffPolicy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AccountTimeOffPolicy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PolicyExecutedDate,Date)
            If (CreatedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CreatedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ModifiedOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ModifiedOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PolicyEarnResetAutidAction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PolicyEarnResetAutidAction,String)
            End If
            If (PolicyExecutionType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PolicyExecutionType,String)
            End If
            If (AuditSource Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(AuditSource,String)
            End If
            If (SystemEarnPeriod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SystemEarnPeriod,String)
            End If
            If (SystemResetToZeroType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SystemResetToZeroType,String)
            End If
            If (BeforeAfterPolicyChange Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BeforeAfterPolicyChange,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_AccountEmployeeTimeOffAuditId,System.Guid)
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
        Public Overloads Overridable Function Update( _
                    ByVal AccountTimeOffTypeId As System.Guid,  _
                    ByVal AccountTimeOffPolicyId As Global.System.Nullable(Of System.Guid),  _
                    ByVal SystemEarnPeriodId As Global.System.Nullable(Of System.Guid),  _
                    ByVal SystemResetToZeroTypeId As Global.System.Nullable(Of System.Guid),  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal EffectiveDate As Global.System.Nullable(Of Date),  _
                    ByVal Earned As Global.System.Nullable(Of Double),  _
                    ByVal Consume As Global.System.Nullable(Of Double),  _
                    ByVal Available As Global.System.Nullable(Of Double),  _
                    ByVal CarryForward As Global.System.Nullable(Of Double),  _
                    ByVal ResetToHours As Global.System.Nullable(Of Double),  _
                    ByVal EarnHours As Global.System.Nullable(Of Double),  _
                    ByVal MaximumAvailable As Global.System.Nullable(Of Double),  _
                    ByVal InitialSetToHours As Global.System.Nullable(Of Double),  _
                    ByVal AccountTimeOffType As String,  _
                    ByVal LastEarnedDate As Global.System.Nullable(Of Date),  _
                    ByVal LastResetDate As Global.System.Nullable(Of Date),  _
                    ByVal AccountTimeOffPolicy As String,  _
                    ByVal PolicyExecutedDate As Date,  _
                    ByVal CreatedOn As Global.System.Nullable(Of Date),  _
                    ByVal ModifiedOn As Global.System.Nullable(Of Date),  _
                    ByVal PolicyEarnResetAutidAction As String,  _
                    ByVal PolicyExecutionType As String,  _
                    ByVal AuditSource As String,  _
                    ByVal SystemEarnPeriod As String,  _
                    ByVal SystemResetToZeroType As String,  _
                    ByVal BeforeAfterPolicyChange As String,  _
                    ByVal Original_AccountEmployeeTimeOffAuditId As System.Guid) As Integer
            Return Me.Update(Original_AccountEmployeeTimeOffAuditId, AccountTimeOffTypeId, AccountTimeOffPolicyId, SystemEarnPeriodId, SystemResetToZeroTypeId, AccountEmployeeId, AccountId, CreatedByEmployeeId, ModifiedByEmployeeId, EffectiveDate, Earned, Consume, Available, CarryForward, ResetToHours, EarnHours, MaximumAvailable, InitialSetToHours, AccountTimeOffType, LastEarnedDate, LastResetDate, AccountTimeOffPolicy, PolicyExecutedDate, CreatedOn, ModifiedOn, PolicyEarnResetAutidAction, PolicyExecutionType, AuditSource, SystemEarnPeriod, SystemResetToZeroType, BeforeAfterPolicyChange, Original_AccountEmployeeTimeOffAuditId)
        End Function
    End Class
    
End Namespace
