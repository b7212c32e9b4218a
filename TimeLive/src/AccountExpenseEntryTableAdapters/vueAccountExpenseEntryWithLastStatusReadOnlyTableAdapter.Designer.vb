Namespace AccountExpenseEntryTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountExpenseEntryWithLastStatusReadOnlyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub SetCommandTimeOut(ByVal timeOut As Integer)
            For Each command As Global.System.Data.SqlClient.SqlCommand In Me.CommandCollection
                command.CommandTimeout = timeOut
            Next
        End Sub
        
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
            tableMapping.DataSetTable = "vueAccountExpenseEntryWithLastStatusReadOnly"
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
            tableMapping.ColumnMappings.Add("TaxAmount", "TaxAmount")
            tableMapping.ColumnMappings.Add("NetAmount", "NetAmount")
            tableMapping.ColumnMappings.Add("PaymentMethod", "PaymentMethod")
            tableMapping.ColumnMappings.Add("Quantity", "Quantity")
            tableMapping.ColumnMappings.Add("Rate", "Rate")
            tableMapping.ColumnMappings.Add("TaxCode", "TaxCode")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName, Ac"& _ 
                "countExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, Projec"& _ 
                "tManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployee"& _ 
                "Id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Acc"& _ 
                "ountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      EmployeeCode, Reimburse, AccountCurrencyId, "& _ 
                "CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEmployeeE"& _ 
                "xpenseSheetId, TaxAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      NetAmount, PaymentMethod, Quantity,"& _ 
                " Rate, TaxCode, TaskName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         vueAccountExpenseEntryWithLastSta"& _ 
                "tus"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName, Ac"& _ 
                "countExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, Projec"& _ 
                "tManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployee"& _ 
                "Id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Acc"& _ 
                "ountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      EmployeeCode, Reimburse, AccountCurrencyId, "& _ 
                "CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEmployeeE"& _ 
                "xpenseSheetId, TaxAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      NetAmount, PaymentMethod, Quantity,"& _ 
                " Rate, TaxCode, TaskName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         vueAccountExpenseEntryWithLastSta"& _ 
                "tus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (AccountEmployeeExpens"& _ 
                "eSheetId = @AccountEmployeeExpenseSheetId) AND Submitted = 1 And Approved = 0 AN"& _ 
                "d (Rejected = 0 or Rejected is null) And  (AccountProjectId IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                " (SELECT     AccountProjectId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FROM          vueAccountExpe"& _ 
                "nseEntryApprovalPendingSummaryReadOnly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHERE      (Sys"& _ 
                "temApproverTypeId = 5) AND (EmployeeManagerId = @ViewerEmployeeId)))"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeExpenseSheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeExpenseSheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName, Ac"& _ 
                "countExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, Projec"& _ 
                "tManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployee"& _ 
                "Id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Acc"& _ 
                "ountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      EmployeeCode, Reimburse, AccountCurrencyId, "& _ 
                "CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEmployeeE"& _ 
                "xpenseSheetId, TaxAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      NetAmount, PaymentMethod, Quantity,"& _ 
                " Rate, TaxCode, TaskName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         vueAccountExpenseEntryWithLastSta"& _ 
                "tus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (AccountEmployeeExpens"& _ 
                "eSheetId = @AccountEmployeeExpenseSheetId) AND Submitted = 1 And Approved = 0 AN"& _ 
                "d (Rejected = 0 or Rejected is null) And  (AccountProjectId IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                " (SELECT     AccountProjectId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FROM          vueAccountExpe"& _ 
                "nseEntryApprovalPendingSummaryReadOnly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHERE      (Sys"& _ 
                "temApproverTypeId = 4) AND (AccountExternalUserId =  @ViewerEmployeeId)))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeExpenseSheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeExpenseSheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName, Ac"& _ 
                "countExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, Projec"& _ 
                "tManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployee"& _ 
                "Id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Acc"& _ 
                "ountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      EmployeeCode, Reimburse, AccountCurrencyId, "& _ 
                "CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEmployeeE"& _ 
                "xpenseSheetId, TaxAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      NetAmount, PaymentMethod, Quantity,"& _ 
                " Rate, TaxCode, TaskName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         vueAccountExpenseEntryWithLastSta"& _ 
                "tus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (AccountEmployeeExpens"& _ 
                "eSheetId = @AccountEmployeeExpenseSheetId) AND Submitted = 1 And Approved = 0 AN"& _ 
                "d (Rejected = 0 or Rejected is null) And  (AccountProjectId IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                " (SELECT     AccountProjectId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FROM          vueAccountExpe"& _ 
                "nseEntryApprovalPendingSummaryReadOnly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHERE      (Sys"& _ 
                "temApproverTypeId = 2) AND (ProjectManagerEmployeeId = @ViewerEmployeeId)))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeExpenseSheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeExpenseSheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName, Ac"& _ 
                "countExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, Projec"& _ 
                "tManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployee"& _ 
                "Id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Acc"& _ 
                "ountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      EmployeeCode, Reimburse, AccountCurrencyId, "& _ 
                "CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEmployeeE"& _ 
                "xpenseSheetId, TaxAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      NetAmount, PaymentMethod, Quantity,"& _ 
                " Rate, TaxCode, TaskName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         vueAccountExpenseEntryWithLastSta"& _ 
                "tus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (AccountEmployeeExpens"& _ 
                "eSheetId = @AccountEmployeeExpenseSheetId) AND Submitted = 1 And Approved = 0 AN"& _ 
                "d (Rejected = 0 or Rejected is null) And  (AccountProjectId IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                " (SELECT     AccountProjectId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FROM          vueAccountExpe"& _ 
                "nseEntryApprovalPendingSummaryReadOnly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHERE      (Sys"& _ 
                "temApproverTypeId = 3) AND (AccountEmployeeId = @ViewerEmployeeId)))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeExpenseSheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeExpenseSheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     IsRejected, IsApproved, EmployeeName, AccountExpenseName, ProjectName, Ac"& _ 
                "countExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, Projec"& _ 
                "tManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployee"& _ 
                "Id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ModifiedOn, ModifiedByEmployeeId, PartyName, Acc"& _ 
                "ountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, "& _ 
                "IsBillable, Rejected, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      EmployeeCode, Reimburse, AccountCurrencyId, "& _ 
                "CurrencyCode, IsQuantityField, QuantityFieldCaption, Submitted, AccountEmployeeE"& _ 
                "xpenseSheetId, TaxAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      NetAmount, PaymentMethod, Quantity,"& _ 
                " Rate, TaxCode, TaskName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         vueAccountExpenseEntryWithLastSta"& _ 
                "tus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeId = @AccountEmployeeId) AND (AccountEmployeeExpens"& _ 
                "eSheetId = @AccountEmployeeExpenseSheetId) AND Submitted = 1 And Approved = 0 AN"& _ 
                "d (Rejected = 0 or Rejected is null) And  (AccountProjectId IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                " (SELECT     AccountProjectId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FROM          vueAccountExpe"& _ 
                "nseEntryApprovalPendingSummaryReadOnly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHERE      (Sys"& _ 
                "temApproverTypeId = 1) AND (LeaderEmployeeId = @ViewerEmployeeId)))"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeExpenseSheetId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeExpenseSheetId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable = New AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByForEmployeeManager(ByVal AccountEmployeeId As Integer, ByVal AccountEmployeeExpenseSheetId As Global.System.Nullable(Of Global.System.Guid), ByVal ViewerEmployeeId As Global.System.Nullable(Of Integer)) As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            If (AccountEmployeeExpenseSheetId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeExpenseSheetId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ViewerEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ViewerEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable = New AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForExternalUser(ByVal AccountEmployeeId As Integer, ByVal AccountEmployeeExpenseSheetId As Global.System.Nullable(Of Global.System.Guid), ByVal ViewerEmployeeId As Global.System.Nullable(Of Integer)) As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            If (AccountEmployeeExpenseSheetId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeExpenseSheetId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ViewerEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ViewerEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable = New AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForProjectManager(ByVal AccountEmployeeId As Integer, ByVal AccountEmployeeExpenseSheetId As Global.System.Nullable(Of Global.System.Guid), ByVal ViewerEmployeeId As Integer) As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            If (AccountEmployeeExpenseSheetId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeExpenseSheetId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(ViewerEmployeeId,Integer)
            Dim dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable = New AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForSpecificEmployee(ByVal AccountEmployeeId As Integer, ByVal AccountEmployeeExpenseSheetId As Global.System.Nullable(Of Global.System.Guid), ByVal ViewerEmployeeId As Global.System.Nullable(Of Integer)) As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            If (AccountEmployeeExpenseSheetId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeExpenseSheetId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ViewerEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ViewerEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable = New AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForTeamLead(ByVal AccountEmployeeId As Integer, ByVal AccountEmployeeExpenseSheetId As Global.System.Nullable(Of Global.System.Guid), ByVal ViewerEmployeeId As Global.System.Nullable(Of Integer)) As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            If (AccountEmployeeExpenseSheetId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeExpenseSheetId.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ViewerEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ViewerEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable = New AccountExpenseEntry.vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
