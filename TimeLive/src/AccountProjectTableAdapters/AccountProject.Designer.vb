Option Strict Off
Option Explicit On

Namespace AccountProjectTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountProjectsTableAdapterForGraph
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
            tableMapping.DataSetTable = "vueAccountProjectsForGraph"
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("StatusCount", "StatusCount")
            tableMapping.ColumnMappings.Add("Status", "Status")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountId, COUNT(Status) AS StatusCount, Status"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountId = @AccountId) A"& _ 
                "ND (ISNULL(IsDeleted, 0) = 0) AND (ISNULL(IsDeletedClient, 0) = 0) AND (AccountPr"& _ 
                "ojectId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                       FROM          AccountProjectEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            W"& _ 
                "HERE      (AccountEmployeeId = @AccountEmployeeId)))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY AccountId, Status"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetProjectCountByAccountProject(ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer) As AccountProject.vueAccountProjectsForGraphDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountProject.vueAccountProjectsForGraphDataTable = New AccountProject.vueAccountProjectsForGraphDataTable()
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
    Public Class DataTable1TableAdapter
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
            tableMapping.DataSetTable = "DataTable1"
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
            tableMapping.ColumnMappings.Add("ClientName", "ClientName")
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
            tableMapping.ColumnMappings.Add("AccountBaseCurrencyId", "AccountBaseCurrencyId")
            tableMapping.ColumnMappings.Add("ExchangeRate", "ExchangeRate")
            tableMapping.ColumnMappings.Add("TaxAmount", "TaxAmount")
            tableMapping.ColumnMappings.Add("NetAmount", "NetAmount")
            tableMapping.ColumnMappings.Add("Submitted", "Submitted")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalTypeId", "TimeSheetApprovalTypeId")
            tableMapping.ColumnMappings.Add("ExpenseApprovalTypeId", "ExpenseApprovalTypeId")
            tableMapping.ColumnMappings.Add("ProjectManagerEmployeeId", "ProjectManagerEmployeeId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalPathId", "TimeSheetApprovalPathId")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("DepartmentName", "DepartmentName")
            tableMapping.ColumnMappings.Add("AccountLocation", "AccountLocation")
            tableMapping.ColumnMappings.Add("AccountTaxZone", "AccountTaxZone")
            tableMapping.ColumnMappings.Add("Quantity", "Quantity")
            tableMapping.ColumnMappings.Add("Rate", "Rate")
            tableMapping.ColumnMappings.Add("PaymentMethod", "PaymentMethod")
            tableMapping.ColumnMappings.Add("AccountLocationId", "AccountLocationId")
            tableMapping.ColumnMappings.Add("ClientNick", "ClientNick")
            tableMapping.ColumnMappings.Add("ProjectDescription", "ProjectDescription")
            tableMapping.ColumnMappings.Add("ProjectCode", "ProjectCode")
            tableMapping.ColumnMappings.Add("DepartmentCode", "DepartmentCode")
            tableMapping.ColumnMappings.Add("ApprovalStatus", "ApprovalStatus")
            tableMapping.ColumnMappings.Add("ApproverComments", "ApproverComments")
            tableMapping.ColumnMappings.Add("ApprovedOn", "ApprovedOn")
            tableMapping.ColumnMappings.Add("AccountDepartmentId", "AccountDepartmentId")
            tableMapping.ColumnMappings.Add("Role", "Role")
            tableMapping.ColumnMappings.Add("AccountRoleId", "AccountRoleId")
            tableMapping.ColumnMappings.Add("DayNo", "DayNo")
            tableMapping.ColumnMappings.Add("MonthNo", "MonthNo")
            tableMapping.ColumnMappings.Add("WeekNo", "WeekNo")
            tableMapping.ColumnMappings.Add("Year", "Year")
            tableMapping.ColumnMappings.Add("Period", "Period")
            tableMapping.ColumnMappings.Add("WeekDayName", "WeekDayName")
            tableMapping.ColumnMappings.Add("CurrencyNetAmount", "CurrencyNetAmount")
            tableMapping.ColumnMappings.Add("CurrencyAmount", "CurrencyAmount")
            tableMapping.ColumnMappings.Add("CurrencyTaxAmount", "CurrencyTaxAmount")
            tableMapping.ColumnMappings.Add("InvoiceNumber", "InvoiceNumber")
            tableMapping.ColumnMappings.Add("InvoiceDate", "InvoiceDate")
            tableMapping.ColumnMappings.Add("AccountProjectTypeId", "AccountProjectTypeId")
            tableMapping.ColumnMappings.Add("ProjectType", "ProjectType")
            tableMapping.ColumnMappings.Add("Billed", "Billed")
            tableMapping.ColumnMappings.Add("AccountEmployeeExpenseSheetId", "AccountEmployeeExpenseSheetId")
            tableMapping.ColumnMappings.Add("ExpenseSheetDescription", "ExpenseSheetDescription")
            tableMapping.ColumnMappings.Add("ExpenseSheetDate", "ExpenseSheetDate")
            tableMapping.ColumnMappings.Add("SubmittedDate", "SubmittedDate")
            tableMapping.ColumnMappings.Add("SheetApproved", "SheetApproved")
            tableMapping.ColumnMappings.Add("SheetRejected", "SheetRejected")
            tableMapping.ColumnMappings.Add("SheetSubmitted", "SheetSubmitted")
            tableMapping.ColumnMappings.Add("SheetInApproval", "SheetInApproval")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("ReimbursementAmount", "ReimbursementAmount")
            tableMapping.ColumnMappings.Add("ReimbursementExchangeRate", "ReimbursementExchangeRate")
            tableMapping.ColumnMappings.Add("ReimbursementCurrencyCode", "ReimbursementCurrencyCode")
            tableMapping.ColumnMappings.Add("BillableAmount", "BillableAmount")
            tableMapping.ColumnMappings.Add("CurrencyReimbursementAmount", "CurrencyReimbursementAmount")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     vueAccountExpenseEntryForReport.EmployeeName, vueAccountExpenseEntryForRe"& _ 
                "port.AccountExpenseName, vueAccountExpenseEntryForReport.ProjectName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountExpenseEntryId, vueAccountExpenseEntryForRepo"& _ 
                "rt.AccountExpenseEntryDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountId,"& _ 
                " vueAccountExpenseEntryForReport.AccountEmployeeId, vueAccountExpenseEntryForRepo"& _ 
                "rt.AccountProjectId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountExpenseI"& _ 
                "d, vueAccountExpenseEntryForReport.Amount, vueAccountExpenseEntryForReport.TeamLe"& _ 
                "adApproved, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.ProjectManagerAp"& _ 
                "proved, vueAccountExpenseEntryForReport.AdministratorApproved, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "      vueAccountExpenseEntryForReport.Approved, vueAccountExpenseEntryForReport.Creat"& _ 
                "edOn, vueAccountExpenseEntryForReport.CreatedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   vueAccountExpenseEntryForReport.ModifiedOn, vueAccountExpenseEntryForReport.Modif"& _ 
                "iedByEmployeeId, vueAccountExpenseEntryForReport.ClientName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      v"& _ 
                "ueAccountExpenseEntryForReport.AccountClientId, vueAccountExpenseEntryForReport.D"& _ 
                "escription, vueAccountExpenseEntryForReport.ExpenseType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccount"& _ 
                "ExpenseEntryForReport.AccountExpenseTypeId, vueAccountExpenseEntryForReport.Leade"& _ 
                "rEmployeeId, vueAccountExpenseEntryForReport.IsBillable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccou"& _ 
                "ntExpenseEntryForReport.Rejected, vueAccountExpenseEntryForReport.EmployeeCode, v"& _ 
                "ueAccountExpenseEntryForReport.Reimburse, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountCur"& _ 
                "rencyId, vueAccountExpenseEntryForReport.CurrencyCode, vueAccountExpenseEntryForR"& _ 
                "eport.IsQuantityField, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.QuantityFieldCapti"& _ 
                "on, vueAccountExpenseEntryForReport.AccountBaseCurrencyId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccoun"& _ 
                "tExpenseEntryForReport.ExchangeRate, vueAccountExpenseEntryForReport.TaxAmount, v"& _ 
                "ueAccountExpenseEntryForReport.NetAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.Su"& _ 
                "bmitted, vueAccountExpenseEntryForReport.TimeSheetApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  vueAccountExpenseEntryForReport.ExpenseApprovalTypeId, vueAccountExpenseEntryForR"& _ 
                "eport.ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.TimeSheetAp"& _ 
                "provalPathId, vueAccountExpenseEntryForReport.EMailAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAc"& _ 
                "countExpenseEntryForReport.DepartmentName, vueAccountExpenseEntryForReport.Accoun"& _ 
                "tLocation, vueAccountExpenseEntryForReport.AccountTaxZone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountE"& _ 
                "xpenseEntryForReport.Quantity, vueAccountExpenseEntryForReport.Rate, vueAccountEx"& _ 
                "penseEntryForReport.PaymentMethod, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.Account"& _ 
                "LocationId, vueAccountExpenseEntryForReport.ClientNick, vueAccountExpenseEntryFor"& _ 
                "Report.ProjectDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.ProjectCo"& _ 
                "de, vueAccountExpenseEntryForReport.DepartmentCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CASE WHEN vueAccountEx"& _ 
                "penseEntryForReport.Submitted = 1 AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForRepor"& _ 
                "t.Approved = 0 THEN 'Submitted' WHEN vueAccountExpenseEntryForReport.Approved = 1"& _ 
                " THEN 'Approved' WHEN vueAccountExpenseEntryForReport.Rejected"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       = 1 THEN '"& _ 
                "Rejected' WHEN vueAccountExpenseEntryForReport.Submitted = 0 AND vueAccountExpens"& _ 
                "eEntryForReport.Approved = 0 AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.Rejec"& _ 
                "ted = 0 THEN 'Not Submitted' END AS ApprovalStatus, vueAccountExpenseEntryForRepo"& _ 
                "rt.Comments AS ApproverComments, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.Approve"& _ 
                "dOn, vueAccountExpenseEntryForReport.AccountDepartmentId, vueAccountExpenseEntryF"& _ 
                "orReport.Role, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountRoleId, vu"& _ 
                "eAccountExpenseEntryForReport.DayNo, vueAccountExpenseEntryForReport.MonthNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAc"& _ 
                "countExpenseEntryForReport.WeekNo, vueAccountExpenseEntryForReport.Year, vueAccou"& _ 
                "ntExpenseEntryForReport.Period, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.WeekDa"& _ 
                "yName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CASE WHEN dbo.vueAccountExpenseEntryForReport.Excha"& _ 
                "ngeRate > 0 THEN dbo.vueAccountExpenseEntryForReport.NetAmount / dbo.vueAccountE"& _ 
                "xpenseEntryForReport.ExchangeRate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       ELSE 0 END AS CurrencyNetAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      C"& _ 
                "ASE WHEN dbo.vueAccountExpenseEntryForReport.ExchangeRate > 0 THEN dbo.vueAccount"& _ 
                "ExpenseEntryForReport.Amount / dbo.vueAccountExpenseEntryForReport.ExchangeRate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "ELSE 0 END AS CurrencyAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CASE WHEN dbo.vueAccountExpenseEntryForRepor"& _ 
                "t.ExchangeRate > 0 THEN dbo.vueAccountExpenseEntryForReport.TaxAmount / dbo.vueAc"& _ 
                "countExpenseEntryForReport.ExchangeRate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       ELSE 0 END AS CurrencyTaxAmount,"& _ 
                " vueAccountExpenseEntryForReport.InvoiceNumber, vueAccountExpenseEntryForReport.I"& _ 
                "nvoiceDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountProjectTyp"& _ 
                "eId, vueAccountExpenseEntryForReport.ProjectType, vueAccountExpenseEntryForReport"& _ 
                ".Billed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.AccountEmployee"& _ 
                "ExpenseSheetId, vueAccountExpenseEntryForReport.ExpenseSheetDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             vueAccountExpenseEntryForReport.ExpenseSheetDate, vueAccountExpenseEntr"& _ 
                "yForReport.SubmittedDate, vueAccountExpenseEntryForReport.SheetApproved, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "      vueAccountExpenseEntryForReport.SheetRejected, vueAccountExpenseEntryForReport"& _ 
                ".SheetSubmitted, vueAccountExpenseEntryForReport.SheetInApproval, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  vueAccountExpenseEntryForReport.TaskName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CASE WHEN dbo.vueAccountCurrency.ExchangeRat"& _ 
                "e > 0 THEN dbo.vueAccountExpenseEntryForReport.CurrencyReimbursementAmount * dbo."& _ 
                "vueAccountCurrency.ExchangeRate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       ELSE 0 END AS ReimbursementAmount, vueAc"& _ 
                "countCurrency.ExchangeRate AS ReimbursementExchangeRate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAcco"& _ 
                "untCurrency.CurrencyCode AS ReimbursementCurrencyCode, vueAccountExpenseEntryForR"& _ 
                "eport.BillableAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountExpenseEntryForReport.CurrencyReim"& _ 
                "bursementAmount"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountExpenseEntryForReport INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AccountPrefere"& _ 
                "nces ON vueAccountExpenseEntryForReport.AccountId = AccountPreferences.AccountId"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      vueAccountCurrency ON AccountPreferences.AccountR"& _ 
                "eimbursementCurrencyId = vueAccountCurrency.AccountCurrencyId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (vueAccountE"& _ 
                "xpenseEntryForReport.AccountId = @AccountId) AND (vueAccountExpenseEntryForRepor"& _ 
                "t.AccountProjectId = @AccountProjectId)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByAccountIdAndAccountProjectIdForGraph(ByVal AccountId As Integer, ByVal AccountProjectId As Integer) As AccountProject.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Dim dataTable As AccountProject.DataTable1DataTable = New AccountProject.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
