' Gives typed, column-by-column access to rows of a billing DataSet that holds timesheet and
' expense data. Every member reads or writes one column of the underlying DataRow, using the
' DataColumn objects exposed by the row's typed table. Getters convert the stored Object with
' CType, so a column holding DBNull raises InvalidCastException, which each getter rethrows as
' StrongTypingException naming the column and table. Is...Null functions let callers test a column
' before reading it, and Set...Null subs write DBNull through the same indexer, so the usual
' ADO.NET column checks, change tracking and column events apply to them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class AccountTimeExpenseBilling
    Inherits DataSet
    
    Partial Public Class AccountTimeExpenseBillingTimesheetRow
        Inherits DataRow
        
        ''' <summary>
        ''' Clears TaxCode2 on this timesheet row by writing DBNull through the DataRow indexer. If
        ''' the column's AllowDBNull is False, the indexer throws NoNullAllowedException, and on an
        ''' Unchanged row the write moves RowState to Modified until AcceptChanges or RejectChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxCode2Null()
            ' System.Convert.DBNull is the same value as DBNull.Value, which is exactly what
            ' DataRow.IsNull tests for, so the matching Is...Null check returns True afterwards.
            Me(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode2Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when CreatedOn holds DBNull, without throwing. A typed read of a null
        ''' column fails, so this check should come before any such read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedOnNull() As Boolean
            ' DataRow.IsNull looks up the column by its DataColumn object, so the answer reflects
            ' the row's current value, including uncommitted edits.
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.CreatedOnColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CreatedOn. This is subject to the column's AllowDBNull setting and
        ''' raises the table's ColumnChanging and ColumnChanged events like any other write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedOnNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.CreatedOnColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True for a freshly created row whose CreatedByEmployeeId was never assigned, as long as
        ''' the column's DefaultValue is left at its DBNull default. It is also True after
        ''' SetCreatedByEmployeeIdNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.CreatedByEmployeeIdColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull here leaves the row in the table. Only the column value changes, and an
        ''' Added row stays Added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByEmployeeIdNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.CreatedByEmployeeIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ModifiedOn. It is independent of CreatedOn, so a row can have either one,
        ''' both or neither set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedOnNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedOnColumn)
        End Function
        
        ''' <summary>
        ''' Clears ModifiedOn. The previous value stays reachable through the Original row version
        ''' until AcceptChanges is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedOnNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedOnColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ModifiedByEmployeeId, the counterpart of IsCreatedByEmployeeIdNull for the
        ''' last-edit columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedByEmployeeIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears ModifiedByEmployeeId, with the same AllowDBNull and row-state rules as the other
        ''' Set...Null subs in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedByEmployeeIdNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedByEmployeeIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AccountProjectTaskId. A True result means the row carries no task value at
        ''' all, which differs from holding zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectTaskIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AccountProjectTaskId. A later IsAccountProjectTaskIdNull call then
        ''' returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectTaskIdNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectTaskIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AccountEmployeeTimeEntryId, letting callers tell a row with no time-entry
        ''' value from one that has any number, including 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeTimeEntryIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears AccountEmployeeTimeEntryId. If the column takes part in a unique constraint or
        ''' key, a null written here is judged by that constraint's own rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeTimeEntryIdNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountTimeExpenseBillingExpenseRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the table that owns this row. The constructor caches it once so that
        ''' every accessor can reach its DataColumn objects without casting Me.Table each time.
        ''' </summary>
        Private tablevueAccountTimeExpenseBillingExpense As vueAccountTimeExpenseBillingExpenseDataTable
        
        ''' <summary>
        ''' Friend constructor: rows are built by the DataTable, which supplies the DataRowBuilder
        ''' when rows are created or loaded, not by outside code calling New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base DataRow constructor must run first, because Me.Table has no value until the
            ' builder has attached this row to its table.
            MyBase.New(rb)
            ' If the owning table is not a vueAccountTimeExpenseBillingExpenseDataTable, this
            ' CType throws InvalidCastException and the row is never built.
            Me.tablevueAccountTimeExpenseBillingExpense = CType(Me.Table,vueAccountTimeExpenseBillingExpenseDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads ProjectName as a String. When the column holds DBNull, CType fails with
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original kept
        ''' as InnerException. For example, a row loaded with a NULL project name throws here, while
        ''' IsProjectNameNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    ' Me(column) returns Object, and CType converts it with Visual Basic's
                    ' conversion rules.
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.ProjectNameColumn),String)
                Catch e As InvalidCastException
                    ' The message names both the column and the table, so a failure in a loop over
                    ' many rows can be traced to the field that was empty.
                    Throw New StrongTypingException("The value for column 'ProjectName' in table 'vueAccountTimeExpenseBillingExpense' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                ' The setter goes straight to the DataRow indexer. The indexer converts the value
                ' to the column's DataType, rejects values it cannot convert with an exception,
                ' and raises ColumnChanging and ColumnChanged.
                Me(Me.tablevueAccountTimeExpenseBillingExpense.ProjectNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. A stored 42 reads back as 42, but a DBNull value does not read as 0: it
        ''' ends in StrongTypingException, so call IsAccountClientIdNull first when nulls are
        ''' possible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountClientId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountClientIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountClientId' in table 'vueAccountTimeExpenseBillingExpense' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off, the Integer is boxed and handed to the indexer, and the
                ' column type decides how it is stored.
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountClientIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads AccountProjectId with the same conversion and null handling as AccountClientId.
        ''' IsAccountProjectIdNull and SetAccountProjectIdNull further down pair with it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountProjectIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountProjectId' in table 'vueAccountTimeExpenseBillingExpense' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountProjectIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read of AccountExpenseName. An empty string is a real value and returns normally;
        ''' only DBNull takes the exception path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountExpenseName' in table 'vueAccountTimeExpenseBillingExpens"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads ExpenseType as text. It is a separate column from AccountExpenseTypeId, and each
        ''' getter fails on its own column's DBNull, not on the other's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.ExpenseTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExpenseType' in table 'vueAccountTimeExpenseBillingExpense' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.ExpenseTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read of Amount. A stored 12.5 returns 12.5, while DBNull throws
        ''' StrongTypingException rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AmountColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'vueAccountTimeExpenseBillingExpense' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of AccountExpenseTypeId, following the AccountClientId pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseTypeIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountExpenseTypeId' in table 'vueAccountTimeExpenseBillingExpens"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseTypeIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of AccountExpenseId. A DBNull value throws instead of yielding a default
        ''' id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountExpenseId' in table 'vueAccountTimeExpenseBillingExpense' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read of Billed. A NULL value does not read as False; the getter throws
        ''' StrongTypingException instead, so code that treats missing as not billed must test for
        ''' DBNull itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.BilledColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Billed' in table 'vueAccountTimeExpenseBillingExpense' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.BilledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date read of AccountExpenseEntryDate. DBNull does not become Date.MinValue; the cast
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseEntryDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountExpenseEntryDate' in table 'vueAccountTimeExpenseBillingEx"& _ 
                            "pense' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseEntryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read of BilledExpenseAmount. It is stored and read independently of Amount and
        ''' ActualExpenseAmount, and no member here computes one from another.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BilledExpenseAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.BilledExpenseAmountColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BilledExpenseAmount' in table 'vueAccountTimeExpenseBillingExpens"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.BilledExpenseAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the Description column. ExpenseDescription further down is a different column with
        ''' its own value and its own null state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.DescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Description' in table 'vueAccountTimeExpenseBillingExpense' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read of Approved. Like Billed, it throws on DBNull instead of defaulting to
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.ApprovedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Approved' in table 'vueAccountTimeExpenseBillingExpense' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.ApprovedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid read. CType on a boxed Guid unboxes it, and DBNull cannot unbox to Guid, so a null
        ''' value takes the same InvalidCastException-to-StrongTypingException path as the other
        ''' types.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingExpenseId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTimeExpenseBillingExpenseIdColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountTimeExpenseBillingExpenseId' in table 'vueAccountTimeExpe"& _ 
                            "nseBillingExpense' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Guid boxes it for the indexer. Guid.Empty is stored as an ordinary
                ' value, not as a null.
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTimeExpenseBillingExpenseIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid read of AccountTimeExpenseBillingId, handled exactly as
        ''' AccountTimeExpenseBillingExpenseId above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTimeExpenseBillingIdColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountTimeExpenseBillingId' in table 'vueAccountTimeExpenseBillin"& _ 
                            "gExpense' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTimeExpenseBillingIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read of ExchangeRate. A rate of 0 is returned as 0; only DBNull throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExchangeRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.ExchangeRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExchangeRate' in table 'vueAccountTimeExpenseBillingExpense' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.ExchangeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read of ActualExpenseAmount, with the same conversion and null rule as Amount.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualExpenseAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.ActualExpenseAmountColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ActualExpenseAmount' in table 'vueAccountTimeExpenseBillingExpens"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.ActualExpenseAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of AccountTaxCodeId1. It and AccountTaxCodeId2 are separate columns, so
        ''' either one can be null while the other holds a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTaxCodeId1Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountTaxCodeId1' in table 'vueAccountTimeExpenseBillingExpense"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTaxCodeId1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of AccountTaxCodeId2, following the same pattern as AccountTaxCodeId1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTaxCodeId2Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountTaxCodeId2' in table 'vueAccountTimeExpenseBillingExpense"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountTaxCodeId2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read of TaxCode1 on the expense view row. This column belongs to a different
        ''' table from the timesheet row's TaxCode2 handled by SetTaxCode2Null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.TaxCode1Column),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxCode1' in table 'vueAccountTimeExpenseBillingExpense' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.TaxCode1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read of TaxCode2 on the expense view row, throwing StrongTypingException when the
        ''' column is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.TaxCode2Column),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxCode2' in table 'vueAccountTimeExpenseBillingExpense' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.TaxCode2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read of IsBillable. Despite the Is prefix, this is a column property, not a null
        ''' test, and it throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBillable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.IsBillableColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsBillable' in table 'vueAccountTimeExpenseBillingExpense' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.IsBillableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads ExpenseDescription as a String. A DBNull value here says nothing about whether
        ''' Description is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.ExpenseDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExpenseDescription' in table 'vueAccountTimeExpenseBillingExpens"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.ExpenseDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of AccountExpenseEntryId, with the same conversion and null handling as the
        ''' other Integer properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseEntryIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountExpenseEntryId' in table 'vueAccountTimeExpenseBillingExpe"& _ 
                            "nse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountExpenseEntryIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Safe pre-check for ProjectName: it returns True for DBNull and never throws. For
        ''' example, If Not row.IsProjectNameNull() Then name = row.ProjectName avoids the
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingExpense.ProjectNameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ProjectName, subject to the column's AllowDBNull setting. A later
        ''' ProjectName read then throws until a string is assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNameNull()
            Me(Me.tablevueAccountTimeExpenseBillingExpense.ProjectNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AccountClientId. Use it before reading the Integer property, which cannot
        ''' represent a missing value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountClientIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingExpense.AccountClientIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears AccountClientId. On an Unchanged row this marks the row Modified, so a later
        ''' update that uses row state will see the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountClientIdNull()
            Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountClientIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AccountProjectId. It returns True only for DBNull; a stored 0 returns
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingExpense.AccountProjectIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into AccountProjectId through the indexer, so the ColumnChanging and
        ''' ColumnChanged events fire and AllowDBNull is enforced as for any other write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectIdNull()
            Me(Me.tablevueAccountTimeExpenseBillingExpense.AccountProjectIdColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
