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
    Public Class ViewAccountTimeExpenseBillingTimesheetforEditTableAdapter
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
            tableMapping.DataSetTable = "ViewAccountTimeExpenseBillingTimesheetforEdit"
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingTimesheetId", "AccountTimeExpenseBillingTimesheetId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("BillingRate", "BillingRate")
            tableMapping.ColumnMappings.Add("BillHours", "BillHours")
            tableMapping.ColumnMappings.Add("TotalAmount", "TotalAmount")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId1", "AccountTaxCodeId1")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId2", "AccountTaxCodeId2")
            tableMapping.ColumnMappings.Add("TaxCode2", "TaxCode2")
            tableMapping.ColumnMappings.Add("TaxCode1", "TaxCode1")
            tableMapping.ColumnMappings.Add("ActualHours", "ActualHours")
            tableMapping.ColumnMappings.Add("ActualBillingRate", "ActualBillingRate")
            tableMapping.ColumnMappings.Add("PartyName", "PartyName")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingId", "AccountTimeExpenseBillingId")
            tableMapping.ColumnMappings.Add("ExchangeRate", "ExchangeRate")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryId", "AccountEmployeeTimeEntryId")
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
            Me._commandCollection(0).CommandText = "SELECT     AccountClientId, ProjectName, TaskName, AccountProjectTaskId, AccountP"& _ 
                "rojectId, AccountTimeExpenseBillingTimesheetId, Description, BillingRate, BillH"& _ 
                "ours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TotalAmount, "& _ 
                "AccountTaxCodeId1, AccountTaxCodeId2, TaxCode2, TaxCode1, ActualHours, ActualBil"& _ 
                "lingRate, PartyName, AccountTimeExpenseBillingId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Ex"& _ 
                "changeRate, AccountEmployeeTimeEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountTimeExpenseBillingTimesheetFo"& _ 
                "rEdit"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountClientId, AccountProjectId, AccountProjectTaskId, AccountTaxC"& _ 
                "odeId1, AccountTaxCodeId2, AccountTimeExpenseBillingId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   AccountTimeExpenseBillingTimesheetId, ActualBillingRate, ActualHours, BillHour"& _ 
                "s, BillingRate, Description, PartyName, ProjectName, TaskName, TaxCode1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                TaxCode2, TotalAmount, ExchangeRate, AccountEmployeeTimeEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAc"& _ 
                "countTimeExpenseBillingTimesheetForEdit"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountTimeExpenseBillingId ="& _ 
                " @AccountTimeExpenseBillingId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY ProjectName, TaskName, AccountProjectTask"& _ 
                "Id, AccountProjectId, AccountTimeExpenseBillingTimesheetId, AccountTimeExpenseBi"& _ 
                "llingId, Description, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ActualBillingRate, BillHours, TotalAm"& _ 
                "ount, BillingRate, AccountTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2, Acc"& _ 
                "ountClientId, ActualHours, PartyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ExchangeRate, AccountEmployeeTimeEnt"& _ 
                "ryId"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountProject.AccountClientId, AccountProject.ProjectName, ISNULL(A"& _ 
                "ccountProjectTask_1.TaskName, b.TaskName) AS TaskName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "       ISNULL(AccountProjectTask_1.AccountProjectTaskId, b.AccountProjectTaskId) AS "& _ 
                "AccountProjectTaskId, AccountProject.AccountProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SUM(Accoun"& _ 
                "tTimeExpenseBillingTimesheet.BillingRate) AS BillingRate, SUM(AccountTimeExpense"& _ 
                "BillingTimesheet.BillHours) AS BillHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SUM(AccountTimeExpense"& _ 
                "BillingTimesheet.TotalAmount) AS TotalAmount, AccountTimeExpenseBillingTimesheet"& _ 
                ".AccountTaxCodeId1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTimeExpenseBillingTimesheet.AccountTaxCodeId"& _ 
                "2, SUM(AccountTimeExpenseBillingTimesheet.TaxCode2) AS TaxCode2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "    SUM(AccountTimeExpenseBillingTimesheet.TaxCode1) AS TaxCode1, SUM(AccountTimeE"& _ 
                "xpenseBillingTimesheet.ActualHours) AS ActualHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SUM(Account"& _ 
                "TimeExpenseBillingTimesheet.ActualBillingRate) AS ActualBillingRate, AccountPart"& _ 
                "y.PartyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingId, "& _ 
                "AccountTimeExpenseBilling.InvoiceNumber, AccountCurrencyExchangeRate.ExchangeRat"& _ 
                "e, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryI"& _ 
                "d, AccountTimeExpenseBillingTimesheet.Description"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         (SELECT     IsBillable,"& _ 
                " AccountProjectID, AccountProjectTaskId, TaskName, ParentAccountProjectTaskId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "              FROM          dbo.AccountProjectTaskWithParentTask(NULL) AS AccountPr"& _ 
                "ojectTaskWithParentTask_1) AS b LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountProjectTask AS Acco"& _ 
                "untProjectTask_1 ON b.ParentAccountProjectTaskId = AccountProjectTask_1.AccountP"& _ 
                "rojectTaskId RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountParty INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "AccountTimeExpenseBillingTimesheet INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTimeExpenseBilling ON "& _ 
                "AccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingId = AccountTimeExpe"& _ 
                "nseBilling.AccountTimeExpenseBillingId ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountParty.AccountPartyId = A"& _ 
                "ccountTimeExpenseBilling.AccountClientId LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountCurrencyExc"& _ 
                "hangeRate RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountCurrency ON AccountCurrencyExchangeRat"& _ 
                "e.AccountCurrencyExchangeRateId = AccountCurrency.AccountCurrencyExchangeRateId "& _ 
                "ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTimeExpenseBilling.AccountCurrencyId = AccountCurre"& _ 
                "ncy.AccountCurrencyId LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountProject ON AccountTimeExpe"& _ 
                "nseBillingTimesheet.AccountProjectId = AccountProject.AccountProjectId ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "           b.AccountProjectTaskId = AccountTimeExpenseBillingTimesheet.AccountProjectT"& _ 
                "askId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountTimeExpenseBilling.AccountTimeExpenseBillingId = @AccountTim"& _ 
                "eExpenseBillingId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY AccountProject.AccountClientId, AccountProject.ProjectName"& _ 
                ", ISNULL(AccountProjectTask_1.TaskName, b.TaskName), "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ISNULL(AccountProjectTa"& _ 
                "sk_1.AccountProjectTaskId, b.AccountProjectTaskId), AccountProject.AccountProjec"& _ 
                "tId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTimeExpenseBillingTimesheet.AccountTaxCodeId1, Account"& _ 
                "TimeExpenseBillingTimesheet.AccountTaxCodeId2, AccountParty.PartyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   AccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingId, AccountTimeExpen"& _ 
                "seBilling.InvoiceNumber, AccountCurrencyExchangeRate.ExchangeRate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "        AccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryId, AccountTimeE"& _ 
                "xpenseBillingTimesheet.Description"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable = New AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeExpenseBillingId(ByVal AccountTimeExpenseBillingId As System.Guid) As AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            Dim dataTable As AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable = New AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeExpenseBillingIdForParentTask(ByVal AccountTimeExpenseBillingId As System.Guid) As AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            Dim dataTable As AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable = New AccountTimeExpenseBilling.ViewAccountTimeExpenseBillingTimesheetforEditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountTimeExpenseBillingExpenseForEditTableAdapter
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
            tableMapping.DataSetTable = "vueAccountTimeExpenseBillingExpenseForEdit"
            tableMapping.ColumnMappings.Add("PartyName", "PartyName")
            tableMapping.ColumnMappings.Add("InvoiceNumber", "InvoiceNumber")
            tableMapping.ColumnMappings.Add("InvoiceDate", "InvoiceDate")
            tableMapping.ColumnMappings.Add("PONumber", "PONumber")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingExpenseId", "AccountTimeExpenseBillingExpenseId")
            tableMapping.ColumnMappings.Add("AccountTimeExpenseBillingId", "AccountTimeExpenseBillingId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("ActualExpenseAmount", "ActualExpenseAmount")
            tableMapping.ColumnMappings.Add("BilledExpenseAmount", "BilledExpenseAmount")
            tableMapping.ColumnMappings.Add("AccountExpenseId", "AccountExpenseId")
            tableMapping.ColumnMappings.Add("AccountExpenseName", "AccountExpenseName")
            tableMapping.ColumnMappings.Add("AccountExpenseTypeId", "AccountExpenseTypeId")
            tableMapping.ColumnMappings.Add("ExpenseType", "ExpenseType")
            tableMapping.ColumnMappings.Add("ExchangeRate", "ExchangeRate")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId1", "AccountTaxCodeId1")
            tableMapping.ColumnMappings.Add("AccountTaxCodeId2", "AccountTaxCodeId2")
            tableMapping.ColumnMappings.Add("TaxCode1", "TaxCode1")
            tableMapping.ColumnMappings.Add("TaxCode2", "TaxCode2")
            tableMapping.ColumnMappings.Add("AccountExpenseEntryId", "AccountExpenseEntryId")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     PartyName, InvoiceNumber, InvoiceDate, PONumber, ProjectName, AccountP"& _ 
                "rojectId, AccountClientId, AccountTimeExpenseBillingExpenseId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountTi"& _ 
                "meExpenseBillingId, Description, ActualExpenseAmount, BilledExpenseAmount, Account"& _ 
                "ExpenseId, AccountExpenseName, AccountExpenseTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ExpenseType, Ex"& _ 
                "changeRate, AccountTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2, AccountExpe"& _ 
                "nseEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountTimeExpenseBillingExpenseForEdit"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     PartyName, InvoiceNumber, InvoiceDate, PONumber, ProjectName, AccountP"& _ 
                "rojectId, AccountClientId, AccountTimeExpenseBillingExpenseId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accoun"& _ 
                "tTimeExpenseBillingId, Description, ActualExpenseAmount, BilledExpenseAmount, Acc"& _ 
                "ountExpenseId, AccountExpenseName, AccountExpenseTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Expe"& _ 
                "nseType, ExchangeRate, AccountTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2, "& _ 
                "AccountExpenseEntryId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountTimeExpenseBillingExpenseForEdit"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "    (AccountTimeExpenseBillingId = @AccountTimeExpenseBillingId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Project"& _ 
                "Name, AccountExpenseName, ExpenseType, Description, ActualExpenseAmount, BilledEx"& _ 
                "penseAmount, PartyName, InvoiceNumber, InvoiceDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PONumber, AccountProj"& _ 
                "ectId, AccountClientId, AccountTimeExpenseBillingExpenseId, AccountTimeExpenseBi"& _ 
                "llingId, AccountExpenseId, AccountExpenseTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ExchangeRate, Ac"& _ 
                "countTaxCodeId1, AccountTaxCodeId2, TaxCode1, TaxCode2, AccountExpenseEntryId"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountTimeExpenseBillingId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountTimeExpenseBillingId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseForEditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseForEditDataTable = New AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseForEditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountTimeExpenseBillingId(ByVal AccountTimeExpenseBillingId As System.Guid) As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseForEditDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountTimeExpenseBillingId,System.Guid)
            Dim dataTable As AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseForEditDataTable = New AccountTimeExpenseBilling.vueAccountTimeExpenseBillingExpenseForEditDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
