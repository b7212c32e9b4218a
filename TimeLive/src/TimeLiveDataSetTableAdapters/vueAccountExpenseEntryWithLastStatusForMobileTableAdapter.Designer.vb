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
    Public Class vueAccountExpenseEntryWithLastStatusForMobileTableAdapter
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
            tableMapping.DataSetTable = "vueAccountExpenseEntryWithLastStatusForMobile"
            tableMapping.ColumnMappings.Add("IsRejected", "IsRejected")
            tableMapping.ColumnMappings.Add("IsApproved", "IsApproved")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("AccountExpenseName", "AccountExpenseName")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("AccountExpenseEntryId", "AccountExpenseEntryId")
            tableMapping.ColumnMappings.Add("AccountExpenseEntryDate", "AccountExpenseEntryDate")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountExpenseId", "AccountExpenseId")
            tableMapping.ColumnMappings.Add("Amount", "Amount")
            tableMapping.ColumnMappings.Add("TeamLeadApproved", "TeamLeadApproved")
            tableMapping.ColumnMappings.Add("ProjectManagerApproved", "ProjectManagerApproved")
            tableMapping.ColumnMappings.Add("AdministratorApproved", "AdministratorApproved")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("PartyName", "PartyName")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("ExpenseType", "ExpenseType")
            tableMapping.ColumnMappings.Add("AccountExpenseTypeId", "AccountExpenseTypeId")
            tableMapping.ColumnMappings.Add("LeaderEmployeeId", "LeaderEmployeeId")
            tableMapping.ColumnMappings.Add("IsBillable", "IsBillable")
            tableMapping.ColumnMappings.Add("Rejected", "Rejected")
            tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
            tableMapping.ColumnMappings.Add("Reimburse", "Reimburse")
            tableMapping.ColumnMappings.Add("AccountCurrencyId", "AccountCurrencyId")
            tableMapping.ColumnMappings.Add("CurrencyCode", "CurrencyCode")
            tableMapping.ColumnMappings.Add("IsQuantityField", "IsQuantityField")
            tableMapping.ColumnMappings.Add("QuantityFieldCaption", "QuantityFieldCaption")
            tableMapping.ColumnMappings.Add("Submitted", "Submitted")
            tableMapping.ColumnMappings.Add("AccountEmployeeExpenseSheetId", "AccountEmployeeExpenseSheetId")
            tableMapping.ColumnMappings.Add("SubmittedDate", "SubmittedDate")
            tableMapping.ColumnMappings.Add("ExpenseSheetDate", "ExpenseSheetDate")
            tableMapping.ColumnMappings.Add("ExpenseSheetDescription", "ExpenseSheetDescription")
            tableMapping.ColumnMappings.Add("ExchangeRate", "ExchangeRate")
            tableMapping.ColumnMappings.Add("TaxAmount", "TaxAmount")
            tableMapping.ColumnMappings.Add("NetAmount", "NetAmount")
            tableMapping.ColumnMappings.Add("PaymentMethod", "PaymentMethod")
            tableMapping.ColumnMappings.Add("Quantity", "Quantity")
            tableMapping.ColumnMappings.Add("Rate", "Rate")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId", "AccountTaxCodeId")
            tableMapping.ColumnMappings.Add("TaxCode", "TaxCode")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("AccountTaxZoneId", "AccountTaxZoneId")
            tableMapping.ColumnMappings.Add("AccountPaymentMethodId", "AccountPaymentMethodId")
            tableMapping.ColumnMappings.Add("AccountTaxZone", "AccountTaxZone")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = CType(Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString,String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName" & _ 
                ", AccountExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, "& _ 
                vbCrLf & "                      AccountProjectId, AccountExpenseId, Amount, TeamLeadAppro"& _ 
                "ved, ProjectManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedB"& _ 
                "yEmployeeId, "& vbCrLf & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Ac"& _ 
                "countClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, "& vbCrLf & "                      EmployeeCode, Reimburse, AccountCurr"& _ 
                "encyId, CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEm"& _ 
                "ployeeExpenseSheetId, SubmittedDate, "& vbCrLf & "                      ExpenseSheetDate"& _ 
                ", ExpenseSheetDescription, ExchangeRate, TaxAmount, NetAmount, PaymentMethod, Qua"& _ 
                "ntity, Rate, AccountTaxCodeId, TaxCode, TaskName, "& vbCrLf & "                      Acco"& _ 
                "untProjectTaskId, AccountTaxZoneId, AccountPaymentMethodId, AccountTaxZone"& vbCrLf & "FROM   "& _ 
                "      vueAccountExpenseEntryWithLastStatus"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountClientId, AccountCurrencyId, AccountEmployeeExpenseSheetId, AccountE"& _ 
                "mployeeId, AccountExpenseEntryDate, AccountExpenseEntryId, AccountExpenseId, Acc"& _ 
                "ountExpenseName, AccountExpenseTypeId, AccountId, AccountPaymentMethodId, Account"& _ 
                "ProjectId, AccountProjectTaskId, AccountTaxCodeId, AccountTaxZone, AccountTaxZone"& _ 
                "Id, AdministratorApproved, Amount, Approved, CreatedByEmployeeId, CreatedOn, Curr"& _ 
                "encyCode, Description, EmployeeCode, EmployeeName, ExchangeRate, ExpenseSheetDate"& _ 
                ", ExpenseSheetDescription, ExpenseType, IsApproved, IsBillable, IsQuantityField, "& _ 
                "IsRejected, LeaderEmployeeId, ModifiedByEmployeeId, ModifiedOn, NetAmount, PartyN"& _ 
                "ame, PaymentMethod, ProjectManagerApproved, ProjectName, Quantity, QuantityFieldC"& _ 
                "aption, Rate, Reimburse, Rejected, Submitted, SubmittedDate, TaskName, TaxAmount,"& _ 
                " TaxCode, TeamLeadApproved FROM vueAccountExpenseEntryWithLastStatus WHERE (Accou"& _ 
                "ntId = @AccountId) AND (AccountEmployeeExpenseSheetId = @AccountEmployeeExpenseSh"& _ 
                "eetId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeExpenseSheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeExpenseSheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable = New TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeExpenseSheetIdForMobile(ByVal AccountId As Integer, ByVal AccountEmployeeExpenseSheetId As Global.System.Nullable(Of Global.System.Guid)) As TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (AccountEmployeeExpenseSheetId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeExpenseSheetId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable = New TimeLiveDataSet.vueAccountExpenseEntryWithLastStatusForMobileDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
