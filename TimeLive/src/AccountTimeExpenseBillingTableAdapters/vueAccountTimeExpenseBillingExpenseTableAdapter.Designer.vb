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
    Public Class vueAccountTimeExpenseBillingExpenseTableAdapter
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
            tableMapping.DataSetTable = "vueAccountTimeExpenseBillingExpense"
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountExpenseName", "AccountExpenseName")
            tableMapping.ColumnMappings.Add("ExpenseType", "ExpenseType")
            tableMapping.ColumnMappings.Add("Amount", "Amount")
            tableMapping.ColumnMappings.Add("AccountExpenseTypeId", "AccountExpenseTypeId")
            tableMapping.ColumnMappings.Add("AccountExpenseId", "AccountExpenseId")
            tableMapping.ColumnMappings.Add("Billed", "Billed")
            tableMapping.ColumnMappings.Add("AccountExpenseEntryDate", "AccountExpenseEntryDate")
            tableMapping.ColumnMappings.Add("BilledExpenseAmount", "BilledExpenseAmount")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingExpenseId", "AccountTimeExpenseBillingExpenseId")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingId", "AccountTimeExpenseBillingId")
            tableMapping.ColumnMappings.Add("ExchangeRate", "ExchangeRate")
            tableMapping.ColumnMappings.Add("ActualExpenseAmount", "ActualExpenseAmount")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId1", "AccountTaxCodeId1")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId2", "AccountTaxCodeId2")
            tableMapping.ColumnMappings.Add("TaxCode1", "TaxCode1")
            tableMapping.ColumnMappings.Add("TaxCode2", "TaxCode2")
            tableMapping.ColumnMappings.Add("IsBillable", "IsBillable")
            tableMapping.ColumnMappings.Add("ExpenseDescription", "ExpenseDescription")
            tableMapping.ColumnMappings.Add("AccountExpenseEntryId", "AccountExpenseEntryId")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ProjectName, AccountClientId, AccountProjectId, AccountExpenseName, ExpenseType, Amount, AccountExpenseTypeId, AccountExpenseId, Billed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountExpenseEntryDate, BilledExpenseAmount, Description, Approved, AccountTimeExpenseBillingExpenseId, AccountTimeExpenseBillingId, ExchangeRate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ActualExpenseAmount, AccountTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2, IsBillable, ExpenseDescription, AccountExpenseEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountTimeExpenseBillingExpense"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountClientId, AccountExpenseId, AccountExpenseName, AccountExpenseTypeId, AccountProjectId, AccountTimeExpenseBillingExpenseId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTimeExpenseBillingId, SUM(Amount) AS Amount, Approved, MAX(CONVERT(int, CASE WHEN Billed = 1 THEN 1 ELSE 0 END)) AS Billed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      BilledExpenseAmount, Description, ExpenseType, ProjectName, ExchangeRate, ActualExpenseAmount, AccountTaxCodeId1, AccountTaxCodeId2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      TaxCode1, TaxCode2, MAX(CONVERT(int, CASE WHEN IsBillable = 1 THEN 1 ELSE 0 END)) AS IsBillable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountTimeExpenseBillingExpense"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountClientId = @AccountClientId) AND (AccountExpenseEntryDate >= @BillingCycleStartDate) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (AccountExpenseEntryDate <= @BillingCycleEndDate) AND (@AccountProjectId = 0 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountProjectId = @AccountProjectId) AND (@IsBillable = - 1 AND IsBillable = IsBillable OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      @IsBillable = 1 AND IsBillable = 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      @IsBillable = 0 AND (IsBillable IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsBillable = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY ProjectName, AccountProjectId, AccountExpenseName, ExpenseType, AccountExpenseTypeId, AccountExpenseId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTimeExpenseBillingExpenseId, AccountClientId, BilledExpenseAmount, Description, Approved, AccountTimeExpenseBillingId, ExchangeRate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ActualExpenseAmount, AccountTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountExpenseEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountExpenseEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsBillable", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccountClientId, AccountExpenseEntryDate, AccountExpenseId, AccountExpenseName, AccountExpenseTypeId, AccountProjectId, AccountTimeExpenseBillingExpenseId, AccountTimeExpenseBillingId, Amount, Approved, Billed, BilledExpenseAmount, Description, ExpenseType, ProjectName FROM vueAccountTimeExpenseBillingExpense WHERE (AccountClientId = @AccountClientId) AND (AccountExpenseEntryDate >= @BillingCycleStartDate) AND (AccountExpenseEntryDate <= @BillingCycleEndDate) AND (Billed = @Billed) AND (AccountTimeExpenseBillingId = @AccountTimeExpenseBillingId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountExpenseEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountExpenseEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billed", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Billed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     AccountClientId, AccountExpenseId, AccountExpenseName, AccountExpenseTypeId, AccountProjectId, AccountTimeExpenseBillingExpenseId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTimeExpenseBillingId, SUM(Amount) AS Amount, Approved, MAX(CONVERT(int, CASE WHEN Billed = 1 THEN 1 ELSE 0 END)) AS Billed, BilledExpenseAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Description, ExpenseType, ProjectName, ExchangeRate, ActualExpenseAmount, AccountTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2, MAX(CONVERT(int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE WHEN IsBillable = 1 THEN 1 ELSE 0 END)) AS IsBillable, ExpenseDescription, AccountExpenseEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountTimeExpenseBillingExpense"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountClientId = @AccountClientId) AND (AccountExpenseEntryDate >= @BillingCycleStartDate) AND (AccountExpenseEntryDate <= @BillingCycleEndDate) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (@AccountProjectId = 0 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountProjectId = @AccountProjectId) AND (@IsBillable = - 1 AND IsBillable = IsBillable OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      @IsBillable = 1 AND IsBillable = 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      @IsBillable = 0 AND (IsBillable IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsBillable = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY ProjectName, AccountProjectId, AccountExpenseName, ExpenseType, AccountExpenseTypeId, AccountExpenseId, AccountTimeExpenseBillingExpenseId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountClientId, BilledExpenseAmount, Description, Approved, AccountTimeExpenseBillingId, ExchangeRate, ActualExpenseAmount, AccountTaxCodeId1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountTaxCodeId2, TaxCode1, TaxCode2, ExpenseDescription, AccountExpenseEntryId"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountExpenseEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountExpenseEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsBillable", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable = New AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountClientId(ByVal AccountClientId As Global.System.Nullable(Of Integer), ByVal BillingCycleStartDate As Global.System.Nullable(Of Date), ByVal BillingCycleEndDate As Global.System.Nullable(Of Date), ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal IsBillable As String) As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (AccountClientId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (BillingCycleStartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(BillingCycleStartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BillingCycleEndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(BillingCycleEndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IsBillable Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsBillable")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(IsBillable,String)
            End If
            Dim dataTable As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable = New AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountClientIdandAccountTimeExpenseBillingId(ByVal AccountClientId As Global.System.Nullable(Of Integer), ByVal BillingCycleStartDate As Global.System.Nullable(Of Date), ByVal BillingCycleEndDate As Global.System.Nullable(Of Date), ByVal Billed As Global.System.Nullable(Of Boolean), ByVal AccountTimeExpenseBillingId As Global.System.Nullable(Of Global.System.Guid)) As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (AccountClientId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (BillingCycleStartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(BillingCycleStartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BillingCycleEndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(BillingCycleEndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Billed.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Billed.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AccountTimeExpenseBillingId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(AccountTimeExpenseBillingId.Value,Global.System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable = New AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountClientIdAndGroupByExpenseEntry(ByVal AccountClientId As Global.System.Nullable(Of Integer), ByVal BillingCycleStartDate As Global.System.Nullable(Of Date), ByVal BillingCycleEndDate As Global.System.Nullable(Of Date), ByVal AccountProjectId As Global.System.Nullable(Of Integer), ByVal IsBillable As String) As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (AccountClientId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (BillingCycleStartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(BillingCycleStartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BillingCycleEndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(BillingCycleEndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AccountProjectId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(AccountProjectId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IsBillable Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsBillable")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(IsBillable,String)
            End If
            Dim dataTable As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable = New AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
