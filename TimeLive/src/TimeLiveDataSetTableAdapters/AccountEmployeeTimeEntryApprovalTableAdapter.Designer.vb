Option Strict Off
Option Explicit On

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
    Public Class AccountEmployeeTimeEntryApprovalTableAdapter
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
            tableMapping.DataSetTable = "AccountEmployeeTimeEntryApproval"
            tableMapping.ColumnMappings.Add("TimeSheetApprovalId", "TimeSheetApprovalId")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryId", "AccountEmployeeTimeEntryId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalTypeId", "TimeSheetApprovalTypeId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalPathId", "TimeSheetApprovalPathId")
            tableMapping.ColumnMappings.Add("ApprovedByEmployeeId", "ApprovedByEmployeeId")
            tableMapping.ColumnMappings.Add("ApprovedOn", "ApprovedOn")
            tableMapping.ColumnMappings.Add("Comments", "Comments")
            tableMapping.ColumnMappings.Add("IsReject", "IsReject")
            tableMapping.ColumnMappings.Add("IsApproved", "IsApproved")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryPeriodId", "AccountEmployeeTimeEntryPeriodId")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("PreviousStatus", "PreviousStatus")
            tableMapping.ColumnMappings.Add("BatchId", "BatchId")
            tableMapping.ColumnMappings.Add("ApprovalPathSequence", "ApprovalPathSequence")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountEmployeeTimeEntryApproval] WHERE (([TimeSheetApprovalId] = @Or"& _ 
                "iginal_TimeSheetApprovalId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeSheetApprovalId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountEmployeeTimeEntryApproval] ([AccountEmployeeTimeEntryId], [Ti"& _ 
                "meSheetApprovalTypeId], [TimeSheetApprovalPathId], [ApprovedByEmployeeId], [Appr"& _ 
                "ovedOn], [Comments], [IsReject], [IsApproved], [AccountEmployeeTimeEntryPeriodId"& _ 
                "], [AccountProjectId], [PreviousStatus], [BatchId], [ApprovalPathSequence]) VALU"& _ 
                "ES (@AccountEmployeeTimeEntryId, @TimeSheetApprovalTypeId, @TimeSheetApprovalPat"& _ 
                "hId, @ApprovedByEmployeeId, @ApprovedOn, @Comments, @IsReject, @IsApproved, @Acc"& _ 
                "ountEmployeeTimeEntryPeriodId, @AccountProjectId, @PreviousStatus, @BatchId, @App"& _ 
                "rovalPathSequence)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalPathId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalPathId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsReject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BatchId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalPathSequence", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalPathSequence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountEmployeeTimeEntryApproval] SET [AccountEmployeeTimeEntryId] = @Acc"& _ 
                "ountEmployeeTimeEntryId, [TimeSheetApprovalTypeId] = @TimeSheetApprovalTypeId, ["& _ 
                "TimeSheetApprovalPathId] = @TimeSheetApprovalPathId, [ApprovedByEmployeeId] = @A"& _ 
                "pprovedByEmployeeId, [ApprovedOn] = @ApprovedOn, [Comments] = @Comments, [IsReje"& _ 
                "ct] = @IsReject, [IsApproved] = @IsApproved, [AccountEmployeeTimeEntryPeriodId] "& _ 
                "= @AccountEmployeeTimeEntryPeriodId, [AccountProjectId] = @AccountProjectId, [Pr"& _ 
                "evi"& _ 
                "ousStatus] = @PreviousStatus, [BatchId] = @BatchId, [ApprovalPathSequence] = @Ap"& _ 
                "provalPathSequence WHERE (([TimeSheetApprovalId] = @Original_TimeSheetApprovalId)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalPathId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalPathId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsReject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsApproved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BatchId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalPathSequence", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalPathSequence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeSheetApprovalId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(11) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     TimeSheetApprovalId, AccountEmployeeTimeEntryId, TimeSheetAppro"& _ 
                "valTypeId, TimeSheetApprovalPathId, ApprovedByEmployeeId, ApprovedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Comments, IsReject, IsApproved, AccountEm"& _ 
                "ployeeTimeEntryPeriodId, AccountProjectId, PreviousStatus, BatchId, ApprovalPathS"& _ 
                "equence"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTimeEntryApproval"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM AccountEmployeeTimeEntryApproval WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccountEmployeeTi"& _ 
                "meEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM AccountEmployeeTimeEntryApproval WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccountEmployeeTi"& _ 
                "meEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId = @AccountP"& _ 
                "rojectId"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountEmployeeTimeEntryId, AccountEmployeeTimeEntryPeriodId, AccountProjec"& _ 
                "tId, ApprovedByEmployeeId, ApprovedOn, BatchId, Comments, IsApproved, IsReject, P"& _ 
                "reviousStatus, TimeSheetApprovalId, TimeSheetApprovalPathId, TimeSheetApprovalTyp"& _ 
                "eId, ApprovalPathSequence FROM AccountEmployeeTimeEntryApproval WHERE (AccountEm"& _ 
                "ployeeTimeEntryId = @AccountEmployeeTimeEntryId)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccountEmployeeTimeEntryId, AccountEmployeeTimeEntryPeriodId, AccountProjec"& _ 
                "tId, ApprovedByEmployeeId, ApprovedOn, BatchId, Comments, IsApproved, IsReject, P"& _ 
                "reviousStatus, TimeSheetApprovalId, TimeSheetApprovalPathId, TimeSheetApprovalTyp"& _ 
                "eId, ApprovalPathSequence FROM AccountEmployeeTimeEntryApproval WHERE (AccountEm"& _ 
                "ployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId) AND (AccountProjectI"& _ 
                "d = @AccountProjectId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "Insert Into AccountEmployeeTimeEntryApproval (AccountEmployeeTimeEntryId, TimeShee"& _ 
                "tApprovalTypeId, TimeSheetApprovalPathId, ApprovedByEmployeeId, ApprovedOn, Comm"& _ 
                "ents, IsReject, IsApproved, AccountEmployeeTimeEntryPeriodId, AccountProjectId, P"& _ 
                "reviousStatus, BatchId, ApprovalPathSequence)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select MAX(dbo.AccountEmployeeTimeEntry.AccountEmp"& _ 
                "loyeeTimeEntryId) AS AccountEmployeeTimeEntryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPa"& _ 
                "thId, dbo.vueTimesheetSummaryPendingForApproval.EmployeeManagerId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@ApprovedOn, @Commen"& _ 
                "ts, @IsReject, @IsApproved, dbo.vueTimesheetSummaryPendingForApproval.AccountEmpl"& _ 
                "oyeeTimeEntryPeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProje"& _ 
                "ctId, @PreviousStatus, @BatchId, dbo.vueTimesheetSummaryPendingForApproval.Approv"& _ 
                "alPathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON"& _ 
                "  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = dbo.AccountEmployeeTimeEntry.Ac"& _ 
                "countProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummaryPendingForApproval ON "&Global.Microsoft.VisualBasic.ChrW(32)&" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo"& _ 
                ".AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vueTimesheetSummaryPendingForAp"& _ 
                "proval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmployeeTimeEntry.AccountEmployeeTimeEn"& _ 
                "tryPeriodId = dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntry"& _ 
                "PeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPendingForApproval.EmployeeManagerId = @AccountEmpl"& _ 
                "oyeeId) and (SystemApproverTypeId = 5)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate) and ("& _ 
                "TimeEntryDate <= @TimeEntryEndDate) and (TimeEntryAccountEmployeeId = @TimeEntryA"& _ 
                "ccountEmployeeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPathId, "& _ 
                "dbo.vueTimesheetSummaryPendingForApproval.EmployeeManagerId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingFor"& _ 
                "Approval.AccountApprovalTypeId, dbo.vueTimesheetSummaryPendingForApproval.Accoun"& _ 
                "tProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId,"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.ApprovalPathSequence"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "Insert Into AccountEmployeeTimeEntryApproval (AccountEmployeeTimeEntryId, TimeShee"& _ 
                "tApprovalTypeId, TimeSheetApprovalPathId, ApprovedByEmployeeId, ApprovedOn, Comm"& _ 
                "ents, IsReject, IsApproved, AccountEmployeeTimeEntryPeriodId, AccountProjectId, P"& _ 
                "reviousStatus, BatchId, ApprovalPathSequence)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select MAX(dbo.AccountEmployeeTimeEntry.AccountEmp"& _ 
                "loyeeTimeEntryId) AS AccountEmployeeTimeEntryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPa"& _ 
                "thId, dbo.vueTimesheetSummaryPendingForApproval.ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@ApprovedOn, @Com"& _ 
                "ments, @IsReject, @IsApproved, dbo.vueTimesheetSummaryPendingForApproval.AccountE"& _ 
                "mployeeTimeEntryPeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProject"& _ 
                "Id, @PreviousStatus, @BatchId, dbo.vueTimesheetSummaryPendingForApproval.Approval"& _ 
                "PathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON"& _ 
                "  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = dbo.AccountEmployeeTimeEntry.Acc"& _ 
                "ountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummaryPendingForApproval ON "&Global.Microsoft.VisualBasic.ChrW(32)&" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo"& _ 
                ".AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vueTimesheetSummaryPendingForAp"& _ 
                "proval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmployeeTimeEntry.AccountEmployeeTimeEn"& _ 
                "tryPeriodId = dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntry"& _ 
                "PeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (ProjectManagerEmployeeId = @AccountEmployeeId) and (SystemApproverTypeId"& _ 
                " = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate) and (TimeEntryDate <= @TimeEntryEndDate"& _ 
                ") and (TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSum"& _ 
                "maryPendingForApproval.AccountApprovalPathId, dbo.vueTimesheetSummaryPendingForAp"& _ 
                "proval.ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprova"& _ 
                "lTypeId, dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendi"& _ 
                "ngForApproval.AccountEmployeeTimeEntryPeriodId,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.Appr"& _ 
                "ovalPathSequence"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "Insert Into AccountEmployeeTimeEntryApproval (AccountEmployeeTimeEntryId, TimeShee"& _ 
                "tApprovalTypeId, TimeSheetApprovalPathId, ApprovedByEmployeeId, ApprovedOn, Comm"& _ 
                "ents, IsReject, IsApproved, AccountEmployeeTimeEntryPeriodId, AccountProjectId, P"& _ 
                "reviousStatus, BatchId, ApprovalPathSequence)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select MAX(dbo.AccountEmployeeTimeEntry.AccountEmp"& _ 
                "loyeeTimeEntryId) AS AccountEmployeeTimeEntryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPa"& _ 
                "thId, dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@ApprovedOn, @Commen"& _ 
                "ts, @IsReject, @IsApproved, dbo.vueTimesheetSummaryPendingForApproval.AccountEmpl"& _ 
                "oyeeTimeEntryPeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId,"& _ 
                " @PreviousStatus, @BatchId, dbo.vueTimesheetSummaryPendingForApproval.ApprovalPat"& _ 
                "hSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON "&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.Acco"& _ 
                "untProjectTask.AccountProjectTaskId = dbo.AccountEmployeeTimeEntry.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummaryPendingForApproval ON  "&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmplo"& _ 
                "yeeTimeEntry.AccountEmployeeId = dbo.vueTimesheetSummaryPendingForApproval.TimeEn"& _ 
                "tryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriod"& _ 
                "Id = dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSum"& _ 
                "maryPendingForApproval.AccountEmployeeId = @AccountEmployeeId) and (SystemApprov"& _ 
                "erTypeId = 3)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate) and (TimeEntryDate <= @TimeEntryEnd"& _ 
                "Date) and (TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSu"& _ 
                "mmaryPendingForApproval.AccountApprovalPathId, dbo.vueTimesheetSummaryPendingForA"& _ 
                "pproval.AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTy"& _ 
                "peId, dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPen"& _ 
                "dingForApproval.AccountEmployeeTimeEntryPeriodId,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApprov"& _ 
                "al.ApprovalPathSequence"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "Insert Into AccountEmployeeTimeEntryApproval (AccountEmployeeTimeEntryId, TimeShee"& _ 
                "tApprovalTypeId, TimeSheetApprovalPathId, ApprovedByEmployeeId, ApprovedOn, Comm"& _ 
                "ents, IsReject, IsApproved, AccountEmployeeTimeEntryPeriodId, AccountProjectId, P"& _ 
                "reviousStatus, BatchId, ApprovalPathSequence)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select MAX(dbo.AccountEmployeeTimeEntry.AccountEmp"& _ 
                "loyeeTimeEntryId) AS AccountEmployeeTimeEntryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPa"& _ 
                "thId, dbo.vueTimesheetSummaryPendingForApproval.AccountExternalUserId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@ApprovedOn, @Commen"& _ 
                "ts, @IsReject, @IsApproved, dbo.vueTimesheetSummaryPendingForApproval.AccountEmpl"& _ 
                "oyeeTimeEntryPeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId,"& _ 
                " @PreviousStatus, @BatchId, dbo.vueTimesheetSummaryPendingForApproval.ApprovalPat"& _ 
                "hSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON "&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.Acco"& _ 
                "untProjectTask.AccountProjectTaskId = dbo.AccountEmployeeTimeEntry.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummaryPendingForApproval ON  "&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmplo"& _ 
                "yeeTimeEntry.AccountEmployeeId = dbo.vueTimesheetSummaryPendingForApproval.TimeEn"& _ 
                "tryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriod"& _ 
                "Id = dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSum"& _ 
                "maryPendingForApproval.AccountExternalUserId = @AccountEmployeeId) and (SystemApp"& _ 
                "roverTypeId = 4)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate) and (TimeEntryDate <= @TimeEntryEndDa"& _ 
                "te) and (TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSumm"& _ 
                "aryPendingForApproval.AccountApprovalPathId, dbo.vueTimesheetSummaryPendingForApp"& _ 
                "roval.AccountExternalUserId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTyp"& _ 
                "eId, dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPend"& _ 
                "ingForApproval.AccountEmployeeTimeEntryPeriodId, dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.ApprovalPathSequence"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "Insert Into AccountEmployeeTimeEntryApproval (AccountEmployeeTimeEntryId, TimeShee"& _ 
                "tApprovalTypeId, TimeSheetApprovalPathId, ApprovedByEmployeeId, ApprovedOn, Comm"& _ 
                "ents, IsReject, IsApproved, AccountEmployeeTimeEntryPeriodId, AccountProjectId, P"& _ 
                "reviousStatus, BatchId, ApprovalPathSequence)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select MAX(dbo.AccountEmployeeTimeEntry.AccountEmp"& _ 
                "loyeeTimeEntryId) AS AccountEmployeeTimeEntryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPa"& _ 
                "thId, dbo.vueTimesheetSummaryPendingForApproval.LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@ApprovedOn, @Comment"& _ 
                "s, @IsReject, @IsApproved, dbo.vueTimesheetSummaryPendingForApproval.AccountEmploy"& _ 
                "eeTimeEntryPeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId, @P"& _ 
                "reviousStatus, @BatchId, dbo.vueTimesheetSummaryPendingForApproval.ApprovalPathSe"& _ 
                "quence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON "&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.Acco"& _ 
                "untProjectTask.AccountProjectTaskId = dbo.AccountEmployeeTimeEntry.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummaryPendingForApproval ON  "&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmplo"& _ 
                "yeeTimeEntry.AccountEmployeeId = dbo.vueTimesheetSummaryPendingForApproval.TimeEn"& _ 
                "tryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriod"& _ 
                "Id = dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (LeaderEmployeeId"& _ 
                " = @AccountEmployeeId) and (SystemApproverTypeId = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate) an"& _ 
                "d (TimeEntryDate <= @TimeEntryEndDate) and (TimeEntryAccountEmployeeId = @TimeEnt"& _ 
                "ryAccountEmployeeId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalPathI"& _ 
                "d, dbo.vueTimesheetSummaryPendingForApproval.LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingFor"& _ 
                "Approval.AccountApprovalTypeId, dbo.vueTimesheetSummaryPendingForApproval.Account"& _ 
                "ProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId,"& _ 
                " dbo.vueTimesheetSummaryPendingForApproval.ApprovalPathSequence"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsReject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsApproved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "Update AccountEmployeeTimeEntryApproval Set PreviousStatus = @PreviousStatus"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEn"& _ 
                "tryPeriodId = @AccountEmployeeTimeEntryPeriodId And AccountProjectId =@AccountPr"& _ 
                "ojectId"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousStatus", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "Update AccountEmployeeTimeEntryApproval Set AccountEmployeeTimeEntryId = @Account"& _ 
                "EmployeeTimeEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPer"& _ 
                "iodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId = @AccountProjectId"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeTimeEntryId(ByVal AccountEmployeeTimeEntryId As Integer) As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByTimeEntryPeriodIdAndProjectId(ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid), ByVal AccountProjectId As Global.System.Nullable(Of Integer)) As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TimeLiveDataSet.AccountEmployeeTimeEntryApprovalDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TimeLiveDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AccountEmployeeTimeEntryApproval")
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
        Public Overloads Overridable Function Delete(ByVal Original_TimeSheetApprovalId As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TimeSheetApprovalId,Integer)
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
        Public Overloads Overridable Function Insert(ByVal AccountEmployeeTimeEntryId As Integer, ByVal TimeSheetApprovalTypeId As Integer, ByVal TimeSheetApprovalPathId As Integer, ByVal ApprovedByEmployeeId As Integer, ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid), ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal PreviousStatus As Global.System.Nullable(Of Boolean), ByVal BatchId As Global.System.Nullable(Of Global.System.Guid), ByVal ApprovalPathSequence As Global.System.Nullable(Of Byte)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(TimeSheetApprovalTypeId,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TimeSheetApprovalPathId,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ApprovedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Comments,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(IsReject,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(IsApproved,Boolean)
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PreviousStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PreviousStatus.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BatchId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(BatchId.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ApprovalPathSequence.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ApprovalPathSequence.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal AccountEmployeeTimeEntryId As Integer, ByVal TimeSheetApprovalTypeId As Integer, ByVal TimeSheetApprovalPathId As Integer, ByVal ApprovedByEmployeeId As Integer, ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid), ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal PreviousStatus As Global.System.Nullable(Of Boolean), ByVal BatchId As Global.System.Nullable(Of Global.System.Guid), ByVal ApprovalPathSequence As Global.System.Nullable(Of Byte), ByVal Original_TimeSheetApprovalId As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TimeSheetApprovalTypeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TimeSheetApprovalPathId,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ApprovedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Comments,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IsReject,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IsApproved,Boolean)
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PreviousStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PreviousStatus.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BatchId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(BatchId.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ApprovalPathSequence.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ApprovalPathSequence.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_TimeSheetApprovalId,Integer)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteApprovalByPeriodId(ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                command.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteApprovalByPeriodIdAndProjectId(ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid), ByVal AccountProjectId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                command.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountProjectId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertTimesheetApprovalEntriesForEmployeeManager(ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal PreviousStatus As Boolean, ByVal BatchId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comments")
            Else
                command.Parameters(1).Value = CType(Comments,String)
            End If
            command.Parameters(2).Value = CType(IsReject,Boolean)
            command.Parameters(3).Value = CType(IsApproved,Boolean)
            command.Parameters(4).Value = CType(PreviousStatus,Boolean)
            command.Parameters(5).Value = CType(BatchId,System.Guid)
            command.Parameters(6).Value = CType(AccountEmployeeId,Integer)
            command.Parameters(7).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(8).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(9).Value = CType(TimeEntryAccountEmployeeId,Integer)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertTimesheetApprovalEntriesForProjectManager(ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal PreviousStatus As Boolean, ByVal BatchId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comments")
            Else
                command.Parameters(1).Value = CType(Comments,String)
            End If
            command.Parameters(2).Value = CType(IsReject,Boolean)
            command.Parameters(3).Value = CType(IsApproved,Boolean)
            command.Parameters(4).Value = CType(PreviousStatus,Boolean)
            command.Parameters(5).Value = CType(BatchId,System.Guid)
            command.Parameters(6).Value = CType(AccountEmployeeId,Integer)
            command.Parameters(7).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(8).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(9).Value = CType(TimeEntryAccountEmployeeId,Integer)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertTimesheetApprovalEntriesForSpecificEmployee(ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal PreviousStatus As Boolean, ByVal BatchId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comments")
            Else
                command.Parameters(1).Value = CType(Comments,String)
            End If
            command.Parameters(2).Value = CType(IsReject,Boolean)
            command.Parameters(3).Value = CType(IsApproved,Boolean)
            command.Parameters(4).Value = CType(PreviousStatus,Boolean)
            command.Parameters(5).Value = CType(BatchId,System.Guid)
            command.Parameters(6).Value = CType(AccountEmployeeId,Integer)
            command.Parameters(7).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(8).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(9).Value = CType(TimeEntryAccountEmployeeId,Integer)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertTimesheetApprovalEntriesForSpecificExternalUser(ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal PreviousStatus As Boolean, ByVal BatchId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comments")
            Else
                command.Parameters(1).Value = CType(Comments,String)
            End If
            command.Parameters(2).Value = CType(IsReject,Boolean)
            command.Parameters(3).Value = CType(IsApproved,Boolean)
            command.Parameters(4).Value = CType(PreviousStatus,Boolean)
            command.Parameters(5).Value = CType(BatchId,System.Guid)
            command.Parameters(6).Value = CType(AccountEmployeeId,Integer)
            command.Parameters(7).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(8).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(9).Value = CType(TimeEntryAccountEmployeeId,Integer)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertTimesheetApprovalEntriesForTeamLead(ByVal ApprovedOn As Date, ByVal Comments As String, ByVal IsReject As Boolean, ByVal IsApproved As Boolean, ByVal PreviousStatus As Boolean, ByVal BatchId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = CType(ApprovedOn,Date)
            If (Comments Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comments")
            Else
                command.Parameters(1).Value = CType(Comments,String)
            End If
            command.Parameters(2).Value = CType(IsReject,Boolean)
            command.Parameters(3).Value = CType(IsApproved,Boolean)
            command.Parameters(4).Value = CType(PreviousStatus,Boolean)
            command.Parameters(5).Value = CType(BatchId,System.Guid)
            command.Parameters(6).Value = CType(AccountEmployeeId,Integer)
            command.Parameters(7).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(8).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(9).Value = CType(TimeEntryAccountEmployeeId,Integer)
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
        Public Overloads Overridable Function UpdatePreviousStatusInTimesheetApproval(ByVal PreviousStatus As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid), ByVal AccountProjectId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
            If (PreviousStatus.HasValue = true) Then
                command.Parameters(0).Value = CType(PreviousStatus.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountProjectId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateTimeEntryIdByPeriodIdAndProjectId(ByVal AccountEmployeeTimeEntryId As Integer, ByVal AccountEmployeeTimeEntryPeriodId As Global.System.Nullable(Of Global.System.Guid), ByVal AccountProjectId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(11)
            command.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            If (AccountEmployeeTimeEntryPeriodId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId.Value,System.Guid)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountProjectId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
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
    End Class
    
End Namespace
