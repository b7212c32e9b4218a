Option Strict Off
Option Explicit On

Partial Public Class AccountProject
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAccountExpenseName As Global.System.Data.DataColumn
        
        Private columnProjectName As Global.System.Data.DataColumn
        
        Private columnAccountExpenseEntryId As Global.System.Data.DataColumn
        
        Private columnAccountExpenseEntryDate As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectId As Global.System.Data.DataColumn
        
        Private columnAccountExpenseId As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnTeamLeadApproved As Global.System.Data.DataColumn
        
        Private columnProjectManagerApproved As Global.System.Data.DataColumn
        
        Private columnAdministratorApproved As Global.System.Data.DataColumn
        
        Private columnApproved As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnCreatedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnModifiedOn As Global.System.Data.DataColumn
        
        Private columnModifiedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnAccountClientId As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnExpenseType As Global.System.Data.DataColumn
        
        Private columnAccountExpenseTypeId As Global.System.Data.DataColumn
        
        Private columnLeaderEmployeeId As Global.System.Data.DataColumn
        
        Private columnIsBillable As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnEmployeeCode As Global.System.Data.DataColumn
        
        Private columnReimburse As Global.System.Data.DataColumn
        
        Private columnAccountCurrencyId As Global.System.Data.DataColumn
        
        Private columnCurrencyCode As Global.System.Data.DataColumn
        
        Private columnIsQuantityField As Global.System.Data.DataColumn
        
        Private columnQuantityFieldCaption As Global.System.Data.DataColumn
        
        Private columnAccountBaseCurrencyId As Global.System.Data.DataColumn
        
        Private columnExchangeRate As Global.System.Data.DataColumn
        
        Private columnTaxAmount As Global.System.Data.DataColumn
        
        Private columnNetAmount As Global.System.Data.DataColumn
        
        Private columnSubmitted As Global.System.Data.DataColumn
        
        Private columnTimeSheetApprovalTypeId As Global.System.Data.DataColumn
        
        Private columnExpenseApprovalTypeId As Global.System.Data.DataColumn
        
        Private columnProjectManagerEmployeeId As Global.System.Data.DataColumn
        
        Private columnTimeSheetApprovalPathId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnDepartmentName As Global.System.Data.DataColumn
        
        Private columnAccountLocation As Global.System.Data.DataColumn
        
        Private columnAccountTaxZone As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnPaymentMethod As Global.System.Data.DataColumn
        
        Private columnAccountLocationId As Global.System.Data.DataColumn
        
        Private columnClientNick As Global.System.Data.DataColumn
        
        Private columnProjectDescription As Global.System.Data.DataColumn
        
        Private columnProjectCode As Global.System.Data.DataColumn
        
        Private columnDepartmentCode As Global.System.Data.DataColumn
        
        Private columnApprovalStatus As Global.System.Data.DataColumn
        
        Private columnApproverComments As Global.System.Data.DataColumn
        
        Private columnApprovedOn As Global.System.Data.DataColumn
        
        Private columnAccountDepartmentId As Global.System.Data.DataColumn
        
        Private columnRole As Global.System.Data.DataColumn
        
        Private columnAccountRoleId As Global.System.Data.DataColumn
        
        Private columnDayNo As Global.System.Data.DataColumn
        
        Private columnMonthNo As Global.System.Data.DataColumn
        
        Private columnWeekNo As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnPeriod As Global.System.Data.DataColumn
        
        Private columnWeekDayName As Global.System.Data.DataColumn
        
        Private columnCurrencyNetAmount As Global.System.Data.DataColumn
        
        Private columnCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnCurrencyTaxAmount As Global.System.Data.DataColumn
        
        Private columnInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnAccountProjectTypeId As Global.System.Data.DataColumn
        
        Private columnProjectType As Global.System.Data.DataColumn
        
        Private columnBilled As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeExpenseSheetId As Global.System.Data.DataColumn
        
        Private columnExpenseSheetDescription As Global.System.Data.DataColumn
        
        Private columnExpenseSheetDate As Global.System.Data.DataColumn
        
        Private columnSubmittedDate As Global.System.Data.DataColumn
        
        Private columnSheetApproved As Global.System.Data.DataColumn
        
        Private columnSheetRejected As Global.System.Data.DataColumn
        
        Private columnSheetSubmitted As Global.System.Data.DataColumn
        
        Private columnSheetInApproval As Global.System.Data.DataColumn
        
        Private columnTaskName As Global.System.Data.DataColumn
        
        Private columnReimbursementAmount As Global.System.Data.DataColumn
        
        Private columnReimbursementExchangeRate As Global.System.Data.DataColumn
        
        Private columnReimbursementCurrencyCode As Global.System.Data.DataColumn
        
        Private columnBillableAmount As Global.System.Data.DataColumn
        
        Private columnCurrencyReimbursementAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountDepartmentIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDepartmentId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountRoleIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountRoleId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DayNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeekNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeekDayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekDayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyNetAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeExpenseSheetIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeExpenseSheetId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseSheetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseSheetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseSheetDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseSheetDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheetApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheetApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheetRejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheetRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheetSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheetSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheetInApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheetInApproval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaskNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReimbursementAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursementAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReimbursementExchangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursementExchangeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReimbursementCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursementCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyReimbursementAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyReimbursementAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable1Row
            Get
                Return CType(Me.Rows(index),DataTable1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowChanging As DataTable1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowChanged As DataTable1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowDeleting As DataTable1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowDeleted As DataTable1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDataTable1Row( _
                    ByVal EmployeeName As String,  _
                    ByVal AccountExpenseName As String,  _
                    ByVal ProjectName As String,  _
                    ByVal AccountExpenseEntryId As Integer,  _
                    ByVal AccountExpenseEntryDate As Date,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal AccountExpenseId As Integer,  _
                    ByVal Amount As Double,  _
                    ByVal TeamLeadApproved As Boolean,  _
                    ByVal ProjectManagerApproved As Boolean,  _
                    ByVal AdministratorApproved As Boolean,  _
                    ByVal Approved As Boolean,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ClientName As String,  _
                    ByVal AccountClientId As Integer,  _
                    ByVal Description As String,  _
                    ByVal ExpenseType As String,  _
                    ByVal AccountExpenseTypeId As Integer,  _
                    ByVal LeaderEmployeeId As Integer,  _
                    ByVal IsBillable As Boolean,  _
                    ByVal Rejected As Boolean,  _
                    ByVal EmployeeCode As String,  _
                    ByVal Reimburse As Boolean,  _
                    ByVal AccountCurrencyId As Integer,  _
                    ByVal CurrencyCode As String,  _
                    ByVal IsQuantityField As Boolean,  _
                    ByVal QuantityFieldCaption As String,  _
                    ByVal AccountBaseCurrencyId As Integer,  _
                    ByVal ExchangeRate As Double,  _
                    ByVal TaxAmount As Double,  _
                    ByVal NetAmount As Double,  _
                    ByVal Submitted As Boolean,  _
                    ByVal TimeSheetApprovalTypeId As Integer,  _
                    ByVal ExpenseApprovalTypeId As Integer,  _
                    ByVal ProjectManagerEmployeeId As Integer,  _
                    ByVal TimeSheetApprovalPathId As Byte,  _
                    ByVal EMailAddress As String,  _
                    ByVal DepartmentName As String,  _
                    ByVal AccountLocation As String,  _
                    ByVal AccountTaxZone As String,  _
                    ByVal Quantity As Double,  _
                    ByVal Rate As Double,  _
                    ByVal PaymentMethod As String,  _
                    ByVal AccountLocationId As Integer,  _
                    ByVal ClientNick As String,  _
                    ByVal ProjectDescription As String,  _
                    ByVal ProjectCode As String,  _
                    ByVal DepartmentCode As String,  _
                    ByVal ApprovalStatus As String,  _
                    ByVal ApproverComments As String,  _
                    ByVal ApprovedOn As Date,  _
                    ByVal AccountDepartmentId As Integer,  _
                    ByVal Role As String,  _
                    ByVal AccountRoleId As Integer,  _
                    ByVal DayNo As Integer,  _
                    ByVal MonthNo As Integer,  _
                    ByVal WeekNo As Integer,  _
                    ByVal Year As Integer,  _
                    ByVal Period As String,  _
                    ByVal WeekDayName As String,  _
                    ByVal CurrencyNetAmount As Double,  _
                    ByVal CurrencyAmount As Double,  _
                    ByVal CurrencyTaxAmount As Double,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal InvoiceDate As Date,  _
                    ByVal AccountProjectTypeId As Integer,  _
                    ByVal ProjectType As String,  _
                    ByVal Billed As Boolean,  _
                    ByVal AccountEmployeeExpenseSheetId As System.Guid,  _
                    ByVal ExpenseSheetDescription As String,  _
                    ByVal ExpenseSheetDate As Date,  _
                    ByVal SubmittedDate As Date,  _
                    ByVal SheetApproved As Boolean,  _
                    ByVal SheetRejected As Boolean,  _
                    ByVal SheetSubmitted As Boolean,  _
                    ByVal SheetInApproval As Boolean,  _
                    ByVal TaskName As String,  _
                    ByVal ReimbursementAmount As Double,  _
                    ByVal ReimbursementExchangeRate As Double,  _
                    ByVal ReimbursementCurrencyCode As String,  _
                    ByVal BillableAmount As Double,  _
                    ByVal CurrencyReimbursementAmount As Double) As DataTable1Row
            Dim rowDataTable1Row As DataTable1Row = CType(Me.NewRow,DataTable1Row)
            Dim columnValuesArray() As Object = New Object() {EmployeeName, AccountExpenseName, ProjectName, AccountExpenseEntryId, AccountExpenseEntryDate, AccountId, AccountEmployeeId, AccountProjectId, AccountExpenseId, Amount, TeamLeadApproved, ProjectManagerApproved, AdministratorApproved, Approved, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, ClientName, AccountClientId, Description, ExpenseType, AccountExpenseTypeId, LeaderEmployeeId, IsBillable, Rejected, EmployeeCode, Reimburse, AccountCurrencyId, CurrencyCode, IsQuantityField, QuantityFieldCaption, AccountBaseCurrencyId, ExchangeRate, TaxAmount, NetAmount, Submitted, TimeSheetApprovalTypeId, ExpenseApprovalTypeId, ProjectManagerEmployeeId, TimeSheetApprovalPathId, EMailAddress, DepartmentName, AccountLocation, AccountTaxZone, Quantity, Rate, PaymentMethod, AccountLocationId, ClientNick, ProjectDescription, ProjectCode, DepartmentCode, ApprovalStatus, ApproverComments, ApprovedOn, AccountDepartmentId, Role, AccountRoleId, DayNo, MonthNo, WeekNo, Year, Period, WeekDayName, CurrencyNetAmount, CurrencyAmount, CurrencyTaxAmount, InvoiceNumber, InvoiceDate, AccountProjectTypeId, ProjectType, Billed, AccountEmployeeExpenseSheetId, ExpenseSheetDescription, ExpenseSheetDate, SubmittedDate, SheetApproved, SheetRejected, SheetSubmitted, SheetInApproval, TaskName, ReimbursementAmount, ReimbursementExchangeRate, ReimbursementCurrencyCode, BillableAmount, CurrencyReimbursementAmount}
            rowDataTable1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable1Row)
            Return rowDataTable1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountExpenseName = MyBase.Columns("AccountExpenseName")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnAccountExpenseEntryId = MyBase.Columns("AccountExpenseEntryId")
            Me.columnAccountExpenseEntryDate = MyBase.Columns("AccountExpenseEntryDate")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountProjectId = MyBase.Columns("AccountProjectId")
            Me.columnAccountExpenseId = MyBase.Columns("AccountExpenseId")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTeamLeadApproved = MyBase.Columns("TeamLeadApproved")
            Me.columnProjectManagerApproved = MyBase.Columns("ProjectManagerApproved")
            Me.columnAdministratorApproved = MyBase.Columns("AdministratorApproved")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnCreatedByEmployeeId = MyBase.Columns("CreatedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnAccountClientId = MyBase.Columns("AccountClientId")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnExpenseType = MyBase.Columns("ExpenseType")
            Me.columnAccountExpenseTypeId = MyBase.Columns("AccountExpenseTypeId")
            Me.columnLeaderEmployeeId = MyBase.Columns("LeaderEmployeeId")
            Me.columnIsBillable = MyBase.Columns("IsBillable")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnEmployeeCode = MyBase.Columns("EmployeeCode")
            Me.columnReimburse = MyBase.Columns("Reimburse")
            Me.columnAccountCurrencyId = MyBase.Columns("AccountCurrencyId")
            Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
            Me.columnIsQuantityField = MyBase.Columns("IsQuantityField")
            Me.columnQuantityFieldCaption = MyBase.Columns("QuantityFieldCaption")
            Me.columnAccountBaseCurrencyId = MyBase.Columns("AccountBaseCurrencyId")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnTimeSheetApprovalTypeId = MyBase.Columns("TimeSheetApprovalTypeId")
            Me.columnExpenseApprovalTypeId = MyBase.Columns("ExpenseApprovalTypeId")
            Me.columnProjectManagerEmployeeId = MyBase.Columns("ProjectManagerEmployeeId")
            Me.columnTimeSheetApprovalPathId = MyBase.Columns("TimeSheetApprovalPathId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnDepartmentName = MyBase.Columns("DepartmentName")
            Me.columnAccountLocation = MyBase.Columns("AccountLocation")
            Me.columnAccountTaxZone = MyBase.Columns("AccountTaxZone")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnPaymentMethod = MyBase.Columns("PaymentMethod")
            Me.columnAccountLocationId = MyBase.Columns("AccountLocationId")
            Me.columnClientNick = MyBase.Columns("ClientNick")
            Me.columnProjectDescription = MyBase.Columns("ProjectDescription")
            Me.columnProjectCode = MyBase.Columns("ProjectCode")
            Me.columnDepartmentCode = MyBase.Columns("DepartmentCode")
            Me.columnApprovalStatus = MyBase.Columns("ApprovalStatus")
            Me.columnApproverComments = MyBase.Columns("ApproverComments")
            Me.columnApprovedOn = MyBase.Columns("ApprovedOn")
            Me.columnAccountDepartmentId = MyBase.Columns("AccountDepartmentId")
            Me.columnRole = MyBase.Columns("Role")
            Me.columnAccountRoleId = MyBase.Columns("AccountRoleId")
            Me.columnDayNo = MyBase.Columns("DayNo")
            Me.columnMonthNo = MyBase.Columns("MonthNo")
            Me.columnWeekNo = MyBase.Columns("WeekNo")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnPeriod = MyBase.Columns("Period")
            Me.columnWeekDayName = MyBase.Columns("WeekDayName")
            Me.columnCurrencyNetAmount = MyBase.Columns("CurrencyNetAmount")
            Me.columnCurrencyAmount = MyBase.Columns("CurrencyAmount")
            Me.columnCurrencyTaxAmount = MyBase.Columns("CurrencyTaxAmount")
            Me.columnInvoiceNumber = MyBase.Columns("InvoiceNumber")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnAccountProjectTypeId = MyBase.Columns("AccountProjectTypeId")
            Me.columnProjectType = MyBase.Columns("ProjectType")
            Me.columnBilled = MyBase.Columns("Billed")
            Me.columnAccountEmployeeExpenseSheetId = MyBase.Columns("AccountEmployeeExpenseSheetId")
            Me.columnExpenseSheetDescription = MyBase.Columns("ExpenseSheetDescription")
            Me.columnExpenseSheetDate = MyBase.Columns("ExpenseSheetDate")
            Me.columnSubmittedDate = MyBase.Columns("SubmittedDate")
            Me.columnSheetApproved = MyBase.Columns("SheetApproved")
            Me.columnSheetRejected = MyBase.Columns("SheetRejected")
            Me.columnSheetSubmitted = MyBase.Columns("SheetSubmitted")
            Me.columnSheetInApproval = MyBase.Columns("SheetInApproval")
            Me.columnTaskName = MyBase.Columns("TaskName")
            Me.columnReimbursementAmount = MyBase.Columns("ReimbursementAmount")
            Me.columnReimbursementExchangeRate = MyBase.Columns("ReimbursementExchangeRate")
            Me.columnReimbursementCurrencyCode = MyBase.Columns("ReimbursementCurrencyCode")
            Me.columnBillableAmount = MyBase.Columns("BillableAmount")
            Me.columnCurrencyReimbursementAmount = MyBase.Columns("CurrencyReimbursementAmount")
        End Sub
        
    End Class
    
End Class
