Namespace TimeLiveDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AccountProjectTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AccountProject"
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountProjectTypeId", "AccountProjectTypeId")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("ProjectBillingTypeId", "ProjectBillingTypeId")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("ProjectDescription", "ProjectDescription")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("Deadline", "Deadline")
            tableMapping.ColumnMappings.Add("LeaderEmployeeId", "LeaderEmployeeId")
            tableMapping.ColumnMappings.Add("EstimatedTime", "EstimatedTime")
            tableMapping.ColumnMappings.Add("ProjectCode", "ProjectCode")
            tableMapping.ColumnMappings.Add("DefaultBillingRate", "DefaultBillingRate")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("ProjectManagerEmployeeId", "ProjectManagerEmployeeId")
            tableMapping.ColumnMappings.Add("EstimatedDurationUnit", "EstimatedDurationUnit")
            tableMapping.ColumnMappings.Add("ProjectStatusId", "ProjectStatusId")
            tableMapping.ColumnMappings.Add("ProjectBillingRateTypeId", "ProjectBillingRateTypeId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalTypeId", "TimeSheetApprovalTypeId")
            tableMapping.ColumnMappings.Add("ExpenseApprovalTypeId", "ExpenseApprovalTypeId")
            tableMapping.ColumnMappings.Add("AccountPartyContactId", "AccountPartyContactId")
            tableMapping.ColumnMappings.Add("AccountPartyDepartmentId", "AccountPartyDepartmentId")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("IsTemplate", "IsTemplate")
            tableMapping.ColumnMappings.Add("IsProject", "IsProject")
            tableMapping.ColumnMappings.Add("AccountProjectTemplateId", "AccountProjectTemplateId")
            tableMapping.ColumnMappings.Add("Completed", "Completed")
            tableMapping.ColumnMappings.Add("IsDeleted", "IsDeleted")
            tableMapping.ColumnMappings.Add("EstimatedDuration", "EstimatedDuration")
            tableMapping.ColumnMappings.Add("CustomField1", "CustomField1")
            tableMapping.ColumnMappings.Add("CustomField2", "CustomField2")
            tableMapping.ColumnMappings.Add("CustomField3", "CustomField3")
            tableMapping.ColumnMappings.Add("CustomField4", "CustomField4")
            tableMapping.ColumnMappings.Add("CustomField5", "CustomField5")
            tableMapping.ColumnMappings.Add("CustomField6", "CustomField6")
            tableMapping.ColumnMappings.Add("CustomField7", "CustomField7")
            tableMapping.ColumnMappings.Add("CustomField8", "CustomField8")
            tableMapping.ColumnMappings.Add("CustomField9", "CustomField9")
            tableMapping.ColumnMappings.Add("CustomField10", "CustomField10")
            tableMapping.ColumnMappings.Add("CustomField11", "CustomField11")
            tableMapping.ColumnMappings.Add("CustomField12", "CustomField12")
            tableMapping.ColumnMappings.Add("CustomField13", "CustomField13")
            tableMapping.ColumnMappings.Add("CustomField14", "CustomField14")
            tableMapping.ColumnMappings.Add("CustomField15", "CustomField15")
            tableMapping.ColumnMappings.Add("ProjectPrefix", "ProjectPrefix")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountProject] WHERE (([AccountProjectId] = @Original_AccountProjec"& _ 
                "tId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountProject] ([AccountId], [AccountProjectTypeId], [AccountClientI"& _ 
                "d], [ProjectBillingTypeId], [ProjectName], [ProjectDescription], [StartDate], [D"& _ 
                "eadline], [LeaderEmployeeId], [EstimatedTime], [ProjectCode], [DefaultBillingRat"& _ 
                "e], [CreatedOn], [CreatedByEmployeeId], [ModifiedOn], [ModifiedByEmployeeId], [P"& _ 
                "rojectManagerEmployeeId], [EstimatedDurationUnit], [ProjectStatusId], [ProjectBi"& _ 
                "llingRateTypeId], [TimeSheetApprovalTypeId], [ExpenseApprovalTypeId], [AccountPa"& _ 
                "rtyContactId], [AccountPartyDepartmentId], [IsDisabled], [IsTemplate], [IsProjec"& _ 
                "t], [AccountProjectTemplateId], [Completed], [IsDeleted], [EstimatedDuration], ["& _ 
                "CustomField1], [CustomField2], [CustomField3], [CustomField4], [CustomField5], [Cu"& _ 
                "stomField6], [CustomField7], [CustomField8], [CustomField9], [CustomField10], [Cu"& _ 
                "stomField11], [CustomField12], [CustomField13], [CustomField14], [CustomField15],"& _ 
                " [ProjectPrefix]) VALUES (@AccountId, @AccountProjectTypeId, @AccountClientId, @"& _ 
                "ProjectBillingTypeId, @ProjectName, @ProjectDescription, @StartDate, @Deadline, "& _ 
                "@LeaderEmployeeId, @EstimatedTime, @ProjectCode, @DefaultBillingRate, @CreatedOn"& _ 
                ", @CreatedByEmployeeId, @ModifiedOn, @ModifiedByEmployeeId, @ProjectManagerEmploy"& _ 
                "eeId, @EstimatedDurationUnit, @ProjectStatusId, @ProjectBillingRateTypeId, @TimeS"& _ 
                "heetApprovalTypeId, @ExpenseApprovalTypeId, @AccountPartyContactId, @AccountPartyD"& _ 
                "epartmentId, @IsDisabled, @IsTemplate, @IsProject, @AccountProjectTemplateId, @Co"& _ 
                "mpleted, @IsDeleted, @EstimatedDuration, @CustomField1, @CustomField2, @CustomFie"& _ 
                "ld3, @CustomField4, @CustomField5, @CustomField6, @CustomField7, @CustomField8, @"& _ 
                "CustomField9, @CustomField10, @CustomField11, @CustomField12, @CustomField13, @Cu"& _ 
                "stomField14, @CustomField15, @ProjectPrefix)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectBillingTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectBillingTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deadline", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deadline", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LeaderEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedTime", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultBillingRate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultBillingRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectManagerEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectManagerEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedDurationUnit", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedDurationUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatusId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectBillingRateTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectBillingRateTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpenseApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpenseApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPartyContactId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPartyContactId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPartyDepartmentId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPartyDepartmentId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsProject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsProject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTemplateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTemplateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Completed", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Completed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDeleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDeleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedDuration", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedDuration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectPrefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountProject] SET [AccountId] = @AccountId, [AccountProjectTypeId] = @Ac"& _ 
                "countProjectTypeId, [AccountClientId] = @AccountClientId, [ProjectBillingTypeId]"& _ 
                " = @ProjectBillingTypeId, [ProjectName] = @ProjectName, [ProjectDescription] = @"& _ 
                "ProjectDescription, [StartDate] = @StartDate, [Deadline] = @Deadline, [LeaderEmpl"& _ 
                "oyeeId] = @LeaderEmployeeId, [EstimatedTime] = @EstimatedTime, [ProjectCode] = @"& _ 
                "ProjectCode, [DefaultBillingRate] = @DefaultBillingRate, [CreatedOn] = @CreatedOn"& _ 
                ", [CreatedByEmployeeId] = @CreatedByEmployeeId, [ModifiedOn] = @ModifiedOn, [Mod"& _ 
                "ifiedByEmployeeId] = @ModifiedByEmployeeId, [ProjectManagerEmployeeId] = @Projec"& _ 
                "tManagerEmployeeId, [EstimatedDurationUnit] = @EstimatedDurationUnit, [ProjectSta"& _ 
                "tusId] = @ProjectStatusId, [ProjectBillingRateTypeId] = @ProjectBillingRateTypeId"& _ 
                ", [TimeSheetApprovalTypeId] = @TimeSheetApprovalTypeId, [ExpenseApprovalTypeId] ="& _ 
                " @ExpenseApprovalTypeId, [AccountPartyContactId] = @AccountPartyContactId, [Acco"& _ 
                "untPartyDepartmentId] = @AccountPartyDepartmentId, [IsDisabled] = @IsDisabled, ["& _ 
                "IsTemplate] = @IsTemplate, [IsProject] = @IsProject, [AccountProjectTemplateId] ="& _ 
                " @AccountProjectTemplateId, [Completed] = @Completed, [IsDeleted] = @IsDeleted, ["& _ 
                "EstimatedDuration] = @EstimatedDuration, [CustomField1] = @CustomField1, [CustomF"& _ 
                "ield2] = @CustomField2, [CustomField3] = @CustomField3, [CustomField4] = @CustomF"& _ 
                "ield4, [CustomField5] = @CustomField5, [CustomField6] = @CustomField6, [CustomFie"& _ 
                "ld7] = @CustomField7, [CustomField8] = @CustomField8, [CustomField9] = @CustomFie"& _ 
                "ld9, [CustomField10] = @CustomField10, [CustomField11] = @CustomField11, [CustomF"& _ 
                "ield12] = @CustomField12, [CustomField13] = @CustomField13, [CustomField14] = @Cu"& _ 
                "stomField14, [CustomField15] = @CustomField15, [ProjectPrefix] = @ProjectPrefix W"& _ 
                "HERE (([AccountProjectId] = @Original_AccountProjectId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectBillingTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectBillingTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deadline", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deadline", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LeaderEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedTime", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultBillingRate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultBillingRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectManagerEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectManagerEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedDurationUnit", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedDurationUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatusId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectBillingRateTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectBillingRateTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpenseApprovalTypeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpenseApprovalTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPartyContactId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPartyContactId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountPartyDepartmentId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountPartyDepartmentId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsProject", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsProject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectTemplateId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectTemplateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Completed", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Completed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDeleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDeleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimatedDuration", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimatedDuration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomField15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomField15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectPrefix", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(14) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountProjectId, AccountId, AccountProjectTypeId, AccountClientId, ProjectBillingTypeId, ProjectName, ProjectDescription, StartDate, Deadline, LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedTime, ProjectCode, DefaultBillingRate, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedDurationUnit, ProjectStatusId, ProjectBillingRateTypeId, TimeSheetApprovalTypeId, ExpenseApprovalTypeId, AccountPartyContactId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountPartyDepartmentId, IsDisabled, IsTemplate, IsProject, AccountProjectTemplateId, Completed, IsDeleted, EstimatedDuration, CustomField1, CustomField2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CustomField3, CustomField4, CustomField5, CustomField6, CustomField7, CustomField8, CustomField9, CustomField10, CustomField11, CustomField12, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CustomField13, CustomField14, CustomField15, ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (IsTemplate <> 1) AND (AccountProjectId IN (SELEC"& _ 
                "T AccountProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId = @Accoun"& _ 
                "tEmployeeId))) ORDER BY ProjectName"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId, AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CreatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, EstimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsDisabled, IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, ProjectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, ProjectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalTypeId, ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (AccountId = @AccountId) AND (IsTemplate = 1) AND"& _ 
                " (IsDeleted IS NULL) OR (AccountId = @AccountId) AND (IsTemplate = 1) AND (IsDele"& _ 
                "ted = 0)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (LeaderEmployeeId = @AccountEmployeeId) OR (Proje"& _ 
                "ctManagerEmployeeId = @AccountEmployeeId) OR (AccountProjectId IN (SELECT Account"& _ 
                "ProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId = @AccountEmployee"& _ 
                "Id)))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (AccountClientId = @AccountClientId) AND (Account"& _ 
                "ProjectId IN (SELECT AccountProjectId FROM AccountProjectEmployee WHERE (AccountE"& _ 
                "mployeeId = @AccountEmployeeId))) AND (IsDisabled <> 1) AND (IsTemplate = 0 OR Is"& _ 
                "Template IS NULL) OR (AccountProjectId = @AccountProjectId) ORDER BY ProjectName"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (IsTemplate = @IsTemplate) AND (AccountProjectId "& _ 
                "IN (SELECT AccountProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId "& _ 
                "= @AccountEmployeeId))) AND (IsDeleted <> 1 OR IsDeleted IS NULL) AND (IsDisabled"& _ 
                " <> 1) OR (AccountProjectId = @AccountProjectId) ORDER BY ProjectName"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (AccountProjectId IN (SELECT AccountProjectId FRO"& _ 
                "M AccountEmployeeTimeEntry WHERE (AccountEmployeeId = @AccountEmployeeId) AND (Ti"& _ 
                "meEntryDate >= @StartTimeEntryDate) AND (TimeEntryDate <= @EndTimeEntryDate))) OR"& _ 
                "DER BY AccountProjectId"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartTimeEntryDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndTimeEntryDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT     AccountProjectId, AccountId, AccountProjectTypeId, AccountClientId, ProjectBillingTypeId, ProjectName, ProjectDescription, StartDate, Deadline, LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedTime, ProjectCode, DefaultBillingRate, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedDurationUnit, ProjectStatusId, ProjectBillingRateTypeId, TimeSheetApprovalTypeId, ExpenseApprovalTypeId, AccountPartyContactId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountPartyDepartmentId, IsDisabled, IsTemplate, IsProject, AccountProjectTemplateId, Completed, IsDeleted, EstimatedDuration"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "where AccountId = @AccountId and ProjectCode = @ProjectCode"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     AccountProjectId, AccountId, AccountProjectTypeId, AccountClientId, ProjectBillingTypeId, ProjectName, ProjectDescription, StartDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountMilestoneId, Deadline, LeaderEmployeeId, ProjectManagerEmployeeId, EstimatedTime, EstimatedDuration, EstimatedDurationUnit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectCode, DefaultBillingRate, IsActive, ProjectStatusId, AccountPriorityId, TimeSheetApprovalTypeId, ExpenseApprovalTypeId, CreatedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, ProjectBillingRateTypeId, AccountPartyContactId, AccountPartyDepartmentId, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsTemplate, IsProject, AccountProjectTemplateId, Completed, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (ProjectName = @ProjectName) AND (AccountId = @AccountId) AND (IsTemplate <> 1) AND (IsDisabled <> 1) And (IsDeleted is NULL Or IsDeleted <> 1)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectName", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT     AccountProjectId, AccountId, AccountProjectTypeId, AccountClientId, ProjectBillingTypeId, ProjectName, ProjectDescription, StartDate, Deadline, LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedTime, ProjectCode, DefaultBillingRate, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedDurationUnit, ProjectStatusId, ProjectBillingRateTypeId, TimeSheetApprovalTypeId, ExpenseApprovalTypeId, AccountPartyContactId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountPartyDepartmentId, IsDisabled, IsTemplate, IsProject, AccountProjectTemplateId, Completed, IsDeleted, EstimatedDuration"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId) AND (IsDeleted <> 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsDeleted IS NULL)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT     AccountProjectId, AccountId, AccountProjectTypeId, AccountClientId, ProjectBillingTypeId, ProjectName, ProjectDescription, StartDate, Deadline, LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedTime, ProjectCode, DefaultBillingRate, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      EstimatedDurationUnit, ProjectStatusId, ProjectBillingRateTypeId, TimeSheetApprovalTypeId, ExpenseApprovalTypeId, AccountPartyContactId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountPartyDepartmentId, IsDisabled, IsTemplate, IsProject, AccountProjectTemplateId, Completed, IsDeleted, EstimatedDuration"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId) AND (IsDeleted <> 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsDeleted IS NULL) AND (AccountClientId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          (SELECT     AccountPartyId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            FROM          AccountParty"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            WHERE      (IsDeleted <> 1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   (IsDeleted IS NULL)))"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT     AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId, AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CreatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, EstimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsDisabled, IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, ProjectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, ProjectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalTypeId, CustomField1, CustomField2, CustomField3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CustomField4, CustomField5, CustomField6, CustomField7, CustomField8, CustomField9, CustomField10, CustomField11, CustomField12, CustomField13, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CustomField14, CustomField15, ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountProjectId = @AccountProjectId)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT     ISNULL(MAX(ProjectCode), 0) AS ProjectCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT AccountClientId, AccountId, AccountPartyContactId, AccountPartyDepartmentId"& _ 
                ", AccountProjectId, AccountProjectTemplateId, AccountProjectTypeId, Completed, C"& _ 
                "reatedByEmployeeId, CreatedOn, Deadline, DefaultBillingRate, EstimatedDuration, E"& _ 
                "stimatedDurationUnit, EstimatedTime, ExpenseApprovalTypeId, IsDeleted, IsDisabled"& _ 
                ", IsProject, IsTemplate, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, Proj"& _ 
                "ectBillingRateTypeId, ProjectBillingTypeId, ProjectCode, ProjectDescription, Proj"& _ 
                "ectManagerEmployeeId, ProjectName, ProjectStatusId, StartDate, TimeSheetApprovalT"& _ 
                "ypeId FROM AccountProject WHERE (LeaderEmployeeId = @AccountEmployeeId) OR (Proje"& _ 
                "ctManagerEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.AccountProjectDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As TimeLiveDataSet.AccountProjectDataTable, ByVal AccountEmployeeId As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAccountId(ByVal dataTable As TimeLiveDataSet.AccountProjectDataTable, ByVal AccountId As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountProjectTemplatesByAccountId(ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeId1(ByVal dataTable As TimeLiveDataSet.AccountProjectDataTable, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (AccountEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeId(ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (AccountEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeIdAndAccountClientId(ByVal AccountClientId As Integer, ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeIdAndAccountProjectId(ByVal IsTemplate As Boolean, ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IsTemplate,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeAndTimeEntryDate(ByVal AccountEmployeeId As Integer, ByVal StartTimeEntryDate As Date, ByVal EndTimeEntryDate As Date) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartTimeEntryDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndTimeEntryDate,Date)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandProjectCode(ByVal AccountId As Integer, ByVal ProjectCode As String) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (ProjectCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ProjectCode,String)
            End If
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdAndProjectName(ByVal ProjectName As String, ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (ProjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectName")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ProjectName,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdWithoutDeleted(ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdWithoutDeletedForIsDeleted(ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountProjectId(ByVal AccountProjectId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLastProjectCode(ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByTeamLeadIdOrAccountProjectId(ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (AccountEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.AccountProjectDataTable = New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TimeLiveDataSet.AccountProjectDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TimeLiveDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AccountProject")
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
        Public Overloads Overridable Function Delete(ByVal Original_AccountProjectId As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountProjectId,Integer)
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
        Public Overloads Overridable Function Insert( _
                    ByVal AccountId As Integer,  _
                    ByVal AccountProjectTypeId As Integer,  _
                    ByVal AccountClientId As Integer,  _
                    ByVal ProjectBillingTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal ProjectName As String,  _
                    ByVal ProjectDescription As String,  _
                    ByVal StartDate As Global.System.Nullable(Of Date),  _
                    ByVal Deadline As Global.System.Nullable(Of Date),  _
                    ByVal LeaderEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal EstimatedTime As Global.System.Nullable(Of Date),  _
                    ByVal ProjectCode As String,  _
                    ByVal DefaultBillingRate As Global.System.Nullable(Of Decimal),  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ProjectManagerEmployeeId As Integer,  _
                    ByVal EstimatedDurationUnit As String,  _
                    ByVal ProjectStatusId As Integer,  _
                    ByVal ProjectBillingRateTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal TimeSheetApprovalTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal ExpenseApprovalTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountPartyContactId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountPartyDepartmentId As Global.System.Nullable(Of Integer),  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal IsTemplate As Boolean,  _
                    ByVal IsProject As Boolean,  _
                    ByVal AccountProjectTemplateId As Global.System.Nullable(Of Integer),  _
                    ByVal Completed As Boolean,  _
                    ByVal IsDeleted As Global.System.Nullable(Of Boolean),  _
                    ByVal EstimatedDuration As Global.System.Nullable(Of Double),  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal CustomField6 As String,  _
                    ByVal CustomField7 As String,  _
                    ByVal CustomField8 As String,  _
                    ByVal CustomField9 As String,  _
                    ByVal CustomField10 As String,  _
                    ByVal CustomField11 As String,  _
                    ByVal CustomField12 As String,  _
                    ByVal CustomField13 As String,  _
                    ByVal CustomField14 As String,  _
                    ByVal CustomField15 As String,  _
                    ByVal ProjectPrefix As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AccountProjectTypeId,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(AccountClientId,Integer)
            If (ProjectBillingTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ProjectBillingTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ProjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectName")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ProjectName,String)
            End If
            If (ProjectDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectDescription")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ProjectDescription,String)
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Deadline.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Deadline.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (LeaderEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LeaderEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EstimatedTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(EstimatedTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ProjectCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ProjectCode,String)
            End If
            If (DefaultBillingRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DefaultBillingRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CreatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(ModifiedOn,Date)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(ModifiedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(ProjectManagerEmployeeId,Integer)
            If (EstimatedDurationUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EstimatedDurationUnit,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(ProjectStatusId,Integer)
            If (ProjectBillingRateTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ProjectBillingRateTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TimeSheetApprovalTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TimeSheetApprovalTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ExpenseApprovalTypeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ExpenseApprovalTypeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AccountPartyContactId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AccountPartyContactId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AccountPartyDepartmentId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(AccountPartyDepartmentId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(IsDisabled,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(IsTemplate,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(IsProject,Boolean)
            If (AccountProjectTemplateId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(AccountProjectTemplateId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Completed,Boolean)
            If (IsDeleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(IsDeleted.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EstimatedDuration.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(EstimatedDuration.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CustomField5,String)
            End If
            If (CustomField6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CustomField6,String)
            End If
            If (CustomField7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CustomField7,String)
            End If
            If (CustomField8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CustomField8,String)
            End If
            If (CustomField9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CustomField9,String)
            End If
            If (CustomField10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(CustomField10,String)
            End If
            If (CustomField11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CustomField11,String)
            End If
            If (CustomField12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CustomField12,String)
            End If
            If (CustomField13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CustomField13,String)
            End If
            If (CustomField14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CustomField14,String)
            End If
            If (CustomField15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CustomField15,String)
            End If
            If (ProjectPrefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ProjectPrefix,String)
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
                    ByVal AccountId As Integer,  _
                    ByVal AccountProjectTypeId As Integer,  _
                    ByVal AccountClientId As Integer,  _
                    ByVal ProjectBillingTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal ProjectName As String,  _
                    ByVal ProjectDescription As String,  _
                    ByVal StartDate As Global.System.Nullable(Of Date),  _
                    ByVal Deadline As Global.System.Nullable(Of Date),  _
                    ByVal LeaderEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal EstimatedTime As Global.System.Nullable(Of Date),  _
                    ByVal ProjectCode As String,  _
                    ByVal DefaultBillingRate As Global.System.Nullable(Of Decimal),  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ProjectManagerEmployeeId As Integer,  _
                    ByVal EstimatedDurationUnit As String,  _
                    ByVal ProjectStatusId As Integer,  _
                    ByVal ProjectBillingRateTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal TimeSheetApprovalTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal ExpenseApprovalTypeId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountPartyContactId As Global.System.Nullable(Of Integer),  _
                    ByVal AccountPartyDepartmentId As Global.System.Nullable(Of Integer),  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal IsTemplate As Boolean,  _
                    ByVal IsProject As Boolean,  _
                    ByVal AccountProjectTemplateId As Global.System.Nullable(Of Integer),  _
                    ByVal Completed As Boolean,  _
                    ByVal IsDeleted As Global.System.Nullable(Of Boolean),  _
                    ByVal EstimatedDuration As Global.System.Nullable(Of Double),  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal CustomField6 As String,  _
                    ByVal CustomField7 As String,  _
                    ByVal CustomField8 As String,  _
                    ByVal CustomField9 As String,  _
                    ByVal CustomField10 As String,  _
                    ByVal CustomField11 As String,  _
                    ByVal CustomField12 As String,  _
                    ByVal CustomField13 As String,  _
                    ByVal CustomField14 As String,  _
                    ByVal CustomField15 As String,  _
                    ByVal ProjectPrefix As String,  _
                    ByVal Original_AccountProjectId As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AccountProjectTypeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AccountClientId,Integer)
            If (ProjectBillingTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ProjectBillingTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ProjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectName")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ProjectName,String)
            End If
            If (ProjectDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ProjectDescription,String)
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Deadline.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Deadline.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (LeaderEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LeaderEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EstimatedTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EstimatedTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ProjectCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ProjectCode,String)
            End If
            If (DefaultBillingRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DefaultBillingRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ModifiedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ModifiedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ProjectManagerEmployeeId,Integer)
            If (EstimatedDurationUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EstimatedDurationUnit,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ProjectStatusId,Integer)
            If (ProjectBillingRateTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ProjectBillingRateTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TimeSheetApprovalTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TimeSheetApprovalTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ExpenseApprovalTypeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ExpenseApprovalTypeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AccountPartyContactId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(AccountPartyContactId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AccountPartyDepartmentId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(AccountPartyDepartmentId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(IsDisabled,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(IsTemplate,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(IsProject,Boolean)
            If (AccountProjectTemplateId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(AccountProjectTemplateId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Completed,Boolean)
            If (IsDeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(IsDeleted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EstimatedDuration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(EstimatedDuration.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CustomField5,String)
            End If
            If (CustomField6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CustomField6,String)
            End If
            If (CustomField7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CustomField7,String)
            End If
            If (CustomField8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CustomField8,String)
            End If
            If (CustomField9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CustomField9,String)
            End If
            If (CustomField10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(CustomField10,String)
            End If
            If (CustomField11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(CustomField11,String)
            End If
            If (CustomField12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CustomField12,String)
            End If
            If (CustomField13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(CustomField13,String)
            End If
            If (CustomField14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(CustomField14,String)
            End If
            If (CustomField15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(CustomField15,String)
            End If
            If (ProjectPrefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ProjectPrefix,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_AccountProjectId,Integer)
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
    End Class
    
End Namespace
