Option Strict Off
Option Explicit On

Namespace AccountTimeExpenseBillingTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountTimeExpenseBillingTableAdapter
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
            tableMapping.DataSetTable = "AccountTimeExpenseBilling"
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("BillingCycleStartDate", "BillingCycleStartDate")
            tableMapping.ColumnMappings.Add("BillingCycleEndDate", "BillingCycleEndDate")
            tableMapping.ColumnMappings.Add("InvoiceNumber", "InvoiceNumber")
            tableMapping.ColumnMappings.Add("PONumber", "PONumber")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("InvoiceDate", "InvoiceDate")
            tableMapping.ColumnMappings.Add("AccountCurrencyId", "AccountCurrencyId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("SubTotal", "SubTotal")
            tableMapping.ColumnMappings.Add("TaxCode1", "TaxCode1")
            tableMapping.ColumnMappings.Add("TaxCode2", "TaxCode2")
            tableMapping.ColumnMappings.Add("GrandTotal", "GrandTotal")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingId", "AccountTimeExpenseBillingId")
            tableMapping.ColumnMappings.Add("IsPaid", "IsPaid")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("Terms", "Terms")
            tableMapping.ColumnMappings.Add("BankDetails", "BankDetails")
            tableMapping.ColumnMappings.Add("ParentAccountProjectTaskId", "ParentAccountProjectTaskId")
            tableMapping.ColumnMappings.Add("GroupTimesheetBillingListBy", "GroupTimesheetBillingListBy")
            tableMapping.ColumnMappings.Add("GroupExpenseBillingListBy", "GroupExpenseBillingListBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AccountTimeExpenseBilling] WHERE (([AccountTimeExpenseBillingId] = "& _ 
                "@Original_AccountTimeExpenseBillingId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AccountTimeExpenseBilling] ([AccountId], [AccountClientId], [Billin"& _ 
                "gCycleStartDate], [BillingCycleEndDate], [InvoiceNumber], [PONumber], [CreatedOn"& _ 
                "], [CreatedByEmployeeId], [ModifiedOn], [ModifiedByEmployeeId], [IsDisabled], [I"& _ 
                "nvoiceDate], [AccountCurrencyId], [Description], [SubTotal], [TaxCode1], [TaxCod"& _ 
                "e2], [GrandTotal], [AccountTimeExpenseBillingId], [IsPaid], [AccountProjectId], "& _ 
                "[Terms], [BankDetails], [ParentAccountProjectTaskId], [GroupTimesheetBillingList"& _ 
                "By], [GroupExpenseBillingListBy]) VALUES (@AccountId, @AccountClientId, @Billing"& _ 
                "CycleStartDate, @BillingCycleEndDate, @InvoiceNumber, @PONumber, @CreatedOn, @Cr"& _ 
                "eatedByEmployeeId, @ModifiedOn, @ModifiedByEmployeeId, @IsDisabled, @InvoiceDate"& _ 
                ", @AccountCurrencyId, @Description, @SubTotal, @TaxCode1, @TaxCode2, @GrandTotal"& _ 
                ", @AccountTimeExpenseBillingId, @IsPaid, @AccountProjectId, @Terms, @BankDetails"& _ 
                ", @ParentAccountProjectTaskId, @GroupTimesheetBillingListBy, @GroupExpenseBillin"& _ 
                "gListBy)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingCycleStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingCycleEndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PONumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCode1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCode1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCode2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCode2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrandTotal", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPaid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPaid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terms", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankDetails", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankDetails", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentAccountProjectTaskId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentAccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GroupTimesheetBillingListBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GroupTimesheetBillingListBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GroupExpenseBillingListBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GroupExpenseBillingListBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AccountTimeExpenseBilling] SET [AccountId] = @AccountId, [AccountClientId"& _ 
                "] = @AccountClientId, [BillingCycleStartDate] = @BillingCycleStartDate, [Billing"& _ 
                "CycleEndDate] = @BillingCycleEndDate, [InvoiceNumber] = @InvoiceNumber, [PONumbe"& _ 
                "r] = @PONumber, [CreatedOn] = @CreatedOn, [CreatedByEmployeeId] = @CreatedByEmpl"& _ 
                "oyeeId, [ModifiedOn] = @ModifiedOn, [ModifiedByEmployeeId] = @ModifiedByEmployee"& _ 
                "Id, [IsDisabled] = @IsDisabled, [InvoiceDate] = @InvoiceDate, [AccountCurrencyId"& _ 
                "] = @AccountCurrencyId, [Description] = @Description, [SubTotal] = @SubTotal, [T"& _ 
                "axCode1] = @TaxCode1, [TaxCode2] = @TaxCode2, [GrandTotal] = @GrandTotal, [Accou"& _ 
                "ntTimeExpenseBillingId] = @AccountTimeExpenseBillingId, [IsPaid] = @IsPaid, [Acc"& _ 
                "ountProjectId] = @AccountProjectId, [Terms] = @Terms, [BankDetails] = @BankDetai"& _ 
                "ls, [ParentAccountProjectTaskId] = @ParentAccountProjectTaskId, [GroupTimesheetB"& _ 
                "illingListBy] = @GroupTimesheetBillingListBy, [GroupExpenseBillingListBy] = @Gro"& _ 
                "upExpenseBillingListBy WHERE (([AccountTimeExpenseBillingId] = @Original_Account"& _ 
                "TimeExpenseBillingId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingCycleStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingCycleEndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PONumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedByEmployeeId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountCurrencyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountCurrencyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCode1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCode1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCode2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCode2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrandTotal", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPaid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPaid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terms", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankDetails", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankDetails", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentAccountProjectTaskId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentAccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GroupTimesheetBillingListBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GroupTimesheetBillingListBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GroupExpenseBillingListBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GroupExpenseBillingListBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountId, AccountClientId, BillingCycleStartDate, BillingCycleEndDate, "& _ 
                "InvoiceNumber, PONumber, CreatedOn, CreatedByEmployeeId, ModifiedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Modif"& _ 
                "iedByEmployeeId, IsDisabled, InvoiceDate, AccountCurrencyId, Description, SubTot"& _ 
                "al, TaxCode1, TaxCode2, GrandTotal, AccountTimeExpenseBillingId, IsPaid, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                " AccountProjectId, Terms, BankDetails, ParentAccountProjectTaskId, GroupTimesheet"& _ 
                "BillingListBy, GroupExpenseBillingListBy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountTimeExpenseBilli"& _ 
                "ng"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [AccountTimeExpenseBilling] WHERE (([AccountTimeExpenseBillingId] = "& _ 
                "@Original_AccountTimeExpenseBillingId))"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccountClientId, AccountCurrencyId, AccountId, AccountProjectId, AccountTi"& _ 
                "meExpenseBillingId, BankDetails, BillingCycleEndDate, BillingCycleStartDate, Cre"& _ 
                "atedByEmployeeId, CreatedOn, Description, GrandTotal, GroupExpenseBillingListBy,"& _ 
                " GroupTimesheetBillingListBy, InvoiceDate, InvoiceNumber, IsDisabled, IsPaid, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PONumber, ParentAccountProjectTaskId, SubTotal, "& _ 
                "TaxCode1, TaxCode2, Terms FROM AccountTimeExpenseBilling WHERE (AccountId = @Acc"& _ 
                "ountId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountClientId, AccountCurrencyId, AccountId, AccountProjectId, AccountTi"& _ 
                "meExpenseBillingId, BankDetails, BillingCycleEndDate, BillingCycleStartDate, Cre"& _ 
                "atedByEmployeeId, CreatedOn, Description, GrandTotal, GroupExpenseBillingListBy,"& _ 
                " GroupTimesheetBillingListBy, InvoiceDate, InvoiceNumber, IsDisabled, IsPaid, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PONumber, ParentAccountProjectTaskId, SubTotal, "& _ 
                "TaxCode1, TaxCode2, Terms FROM AccountTimeExpenseBilling WHERE (AccountId = @Acc"& _ 
                "ountId) AND (IsDisabled <> 1) OR (AccountId = @AccountId) AND (AccountTimeExpens"& _ 
                "eBillingId = @AccountTimeExpenseBillingId)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccountClientId, AccountCurrencyId, AccountId, AccountProjectId, AccountTi"& _ 
                "meExpenseBillingId, BankDetails, BillingCycleEndDate, BillingCycleStartDate, Cre"& _ 
                "atedByEmployeeId, CreatedOn, Description, GrandTotal, GroupExpenseBillingListBy,"& _ 
                " GroupTimesheetBillingListBy, InvoiceDate, InvoiceNumber, IsDisabled, IsPaid, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PONumber, ParentAccountProjectTaskId, SubTotal, "& _ 
                "TaxCode1, TaxCode2, Terms FROM AccountTimeExpenseBilling WHERE (AccountId = @Acc"& _ 
                "ountId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountClientId, AccountCurrencyId, AccountId, AccountProjectId, AccountTi"& _ 
                "meExpenseBillingId, BankDetails, BillingCycleEndDate, BillingCycleStartDate, Cre"& _ 
                "atedByEmployeeId, CreatedOn, Description, GrandTotal, GroupExpenseBillingListBy,"& _ 
                " GroupTimesheetBillingListBy, InvoiceDate, InvoiceNumber, IsDisabled, IsPaid, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PONumber, ParentAccountProjectTaskId, SubTotal, "& _ 
                "TaxCode1, TaxCode2, Terms FROM AccountTimeExpenseBilling WHERE (AccountTimeExpen"& _ 
                "seBillingId = @AccountTimeExpenseBillingId)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     AccountClientId, AccountCurrencyId, AccountId, AccountProjectId,"& _ 
                " AccountTimeExpenseBillingId, BankDetails, BillingCycleEndDate, BillingCycleStar"& _ 
                "tDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedByEmployeeId, CreatedOn, Description, Gr"& _ 
                "andTotal, InvoiceDate, InvoiceNumber, IsDisabled, IsPaid, ModifiedByEmployeeId, "& _ 
                "ModifiedOn, PONumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ParentAccountProjectTaskId, SubTotal, TaxCode1,"& _ 
                " TaxCode2, Terms, GroupTimesheetBillingListBy, GroupExpenseBillingListBy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FRO"& _ 
                "M         AccountTimeExpenseBilling"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountId = @Account) AND ("& _ 
                "AccountTimeExpenseBillingId = @AccountTimeExpenseBillingId)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Account", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AccountClientId, AccountCurrencyId, AccountId, AccountProjectId, AccountTi"& _ 
                "meExpenseBillingId, BankDetails, BillingCycleEndDate, BillingCycleStartDate, Cre"& _ 
                "atedByEmployeeId, CreatedOn, Description, GrandTotal, GroupExpenseBillingListBy,"& _ 
                " GroupTimesheetBillingListBy, InvoiceDate, InvoiceNumber, IsDisabled, IsPaid, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PONumber, ParentAccountProjectTaskId, SubTotal, "& _ 
                "TaxCode1, TaxCode2, Terms FROM AccountTimeExpenseBilling WHERE (AccountId = @Acc"& _ 
                "ountId) AND (InvoiceNumber = @InvoiceNumber)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNumber", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT     ISNULL(MAX(InvoiceNumber), 0) AS InvoiceNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountTimeExp"& _ 
                "enseBilling"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountId = @AccountId)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandIsDisabled(ByVal AccountId As Integer, ByVal AccountTimeExpenseBillingId As Global.System.Guid) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeExpenseBillingByAccountId(ByVal AccountId As Integer) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeExpenseBillingId(ByVal AccountTimeExpenseBillingId As Global.System.Guid) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeExpenseBillingIdandAccountId(ByVal Account As Integer, ByVal AccountTimeExpenseBillingId As Global.System.Guid) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Account,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCheckInvoiceNo(ByVal AccountId As Integer, ByVal InvoiceNumber As String) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (InvoiceNumber Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(InvoiceNumber,String)
            End If
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLastInvoiceNo(ByVal AccountId As Integer) As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable = New AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AccountTimeExpenseBilling.AccountTimeExpenseBillingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AccountTimeExpenseBilling) As Integer
            Return Me.Adapter.Update(dataSet, "AccountTimeExpenseBilling")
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
        Public Overloads Overridable Function Delete(ByVal Original_AccountTimeExpenseBillingId As Global.System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountTimeExpenseBillingId,System.Guid)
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
                    ByVal AccountClientId As Integer,  _
                    ByVal BillingCycleStartDate As Date,  _
                    ByVal BillingCycleEndDate As Date,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal PONumber As String,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal IsDisabled As Global.System.Nullable(Of Boolean),  _
                    ByVal InvoiceDate As Date,  _
                    ByVal AccountCurrencyId As Integer,  _
                    ByVal Description As String,  _
                    ByVal SubTotal As Global.System.Nullable(Of Double),  _
                    ByVal TaxCode1 As Global.System.Nullable(Of Double),  _
                    ByVal TaxCode2 As Global.System.Nullable(Of Double),  _
                    ByVal GrandTotal As Global.System.Nullable(Of Double),  _
                    ByVal AccountTimeExpenseBillingId As Global.System.Guid,  _
                    ByVal IsPaid As Global.System.Nullable(Of Boolean),  _
                    ByVal AccountProjectId As Global.System.Nullable(Of Integer),  _
                    ByVal Terms As String,  _
                    ByVal BankDetails As String,  _
                    ByVal ParentAccountProjectTaskId As Global.System.Nullable(Of Integer),  _
                    ByVal GroupTimesheetBillingListBy As String,  _
                    ByVal GroupExpenseBillingListBy As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AccountClientId,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(BillingCycleStartDate,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(BillingCycleEndDate,Date)
            If (InvoiceNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(InvoiceNumber,String)
            End If
            If (PONumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PONumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CreatedOn,Date)
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ModifiedOn,Date)
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IsDisabled.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IsDisabled.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(InvoiceDate,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(AccountCurrencyId,Integer)
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Description,String)
            End If
            If (SubTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SubTotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TaxCode1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TaxCode1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TaxCode2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TaxCode2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (GrandTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(GrandTotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            If (IsPaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IsPaid.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Terms Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Terms,String)
            End If
            If (BankDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BankDetails,String)
            End If
            If (ParentAccountProjectTaskId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ParentAccountProjectTaskId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (GroupTimesheetBillingListBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(GroupTimesheetBillingListBy,String)
            End If
            If (GroupExpenseBillingListBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(GroupExpenseBillingListBy,String)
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
                    ByVal AccountClientId As Integer,  _
                    ByVal BillingCycleStartDate As Date,  _
                    ByVal BillingCycleEndDate As Date,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal PONumber As String,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal IsDisabled As Global.System.Nullable(Of Boolean),  _
                    ByVal InvoiceDate As Date,  _
                    ByVal AccountCurrencyId As Integer,  _
                    ByVal Description As String,  _
                    ByVal SubTotal As Global.System.Nullable(Of Double),  _
                    ByVal TaxCode1 As Global.System.Nullable(Of Double),  _
                    ByVal TaxCode2 As Global.System.Nullable(Of Double),  _
                    ByVal GrandTotal As Global.System.Nullable(Of Double),  _
                    ByVal AccountTimeExpenseBillingId As Global.System.Guid,  _
                    ByVal IsPaid As Global.System.Nullable(Of Boolean),  _
                    ByVal AccountProjectId As Global.System.Nullable(Of Integer),  _
                    ByVal Terms As String,  _
                    ByVal BankDetails As String,  _
                    ByVal ParentAccountProjectTaskId As Global.System.Nullable(Of Integer),  _
                    ByVal GroupTimesheetBillingListBy As String,  _
                    ByVal GroupExpenseBillingListBy As String,  _
                    ByVal Original_AccountTimeExpenseBillingId As Global.System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AccountClientId,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(BillingCycleStartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BillingCycleEndDate,Date)
            If (InvoiceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(InvoiceNumber,String)
            End If
            If (PONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PONumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CreatedOn,Date)
            If (CreatedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CreatedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ModifiedOn,Date)
            If (ModifiedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ModifiedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IsDisabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IsDisabled.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InvoiceDate,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AccountCurrencyId,Integer)
            If (Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Description,String)
            End If
            If (SubTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SubTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TaxCode1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TaxCode1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TaxCode2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TaxCode2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (GrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(GrandTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            If (IsPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IsPaid.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Terms Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Terms,String)
            End If
            If (BankDetails Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BankDetails,String)
            End If
            If (ParentAccountProjectTaskId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ParentAccountProjectTaskId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (GroupTimesheetBillingListBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(GroupTimesheetBillingListBy,String)
            End If
            If (GroupExpenseBillingListBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(GroupExpenseBillingListBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_AccountTimeExpenseBillingId,System.Guid)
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
                    ByVal AccountId As Integer,  _
                    ByVal AccountClientId As Integer,  _
                    ByVal BillingCycleStartDate As Date,  _
                    ByVal BillingCycleEndDate As Date,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal PONumber As String,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal IsDisabled As Global.System.Nullable(Of Boolean),  _
                    ByVal InvoiceDate As Date,  _
                    ByVal AccountCurrencyId As Integer,  _
                    ByVal Description As String,  _
                    ByVal SubTotal As Global.System.Nullable(Of Double),  _
                    ByVal TaxCode1 As Global.System.Nullable(Of Double),  _
                    ByVal TaxCode2 As Global.System.Nullable(Of Double),  _
                    ByVal GrandTotal As Global.System.Nullable(Of Double),  _
                    ByVal IsPaid As Global.System.Nullable(Of Boolean),  _
                    ByVal AccountProjectId As Global.System.Nullable(Of Integer),  _
                    ByVal Terms As String,  _
                    ByVal BankDetails As String,  _
                    ByVal ParentAccountProjectTaskId As Global.System.Nullable(Of Integer),  _
                    ByVal GroupTimesheetBillingListBy As String,  _
                    ByVal GroupExpenseBillingListBy As String,  _
                    ByVal Original_AccountTimeExpenseBillingId As Global.System.Guid) As Integer
            Return Me.Update(AccountId, AccountClientId, BillingCycleStartDate, BillingCycleEndDate, InvoiceNumber, PONumber, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, IsDisabled, InvoiceDate, AccountCurrencyId, Description, SubTotal, TaxCode1, TaxCode2, GrandTotal, Original_AccountTimeExpenseBillingId, IsPaid, AccountProjectId, Terms, BankDetails, ParentAccountProjectTaskId, GroupTimesheetBillingListBy, GroupExpenseBillingListBy, Original_AccountTimeExpenseBillingId)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal Original_AccountTimeExpenseBillingId As Global.System.Guid) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Original_AccountTimeExpenseBillingId,System.Guid)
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
