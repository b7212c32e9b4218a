Option Strict Off
Option Explicit On

Partial Public Class AccountTimeExpenseBilling
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountTimeExpenseBillingTimesheetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingRateCurrencyIdNull()
            Me(Me.tablevueAccountTimeExpenseBillingTimesheet.BillingRateCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsBillableNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingTimesheet.IsBillableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsBillableNull()
            Me(Me.tablevueAccountTimeExpenseBillingTimesheet.IsBillableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimesheetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingTimesheet.TimesheetDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimesheetDescriptionNull()
            Me(Me.tablevueAccountTimeExpenseBillingTimesheet.TimesheetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeTimeEntryIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeTimeEntryIdNull()
            Me(Me.tablevueAccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeExpenseBillingTimesheet.ParentAccountProjectTaskIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentAccountProjectTaskIdNull()
            Me(Me.tablevueAccountTimeExpenseBillingTimesheet.ParentAccountProjectTaskIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountTimeExpenseBillingTimesheetRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountTimeExpenseBillingTimesheet As AccountTimeExpenseBillingTimesheetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountTimeExpenseBillingTimesheet = CType(Me.Table,AccountTimeExpenseBillingTimesheetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectId' in table 'AccountTimeExpenseBillingTimesheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.BillingRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRate' in table 'AccountTimeExpenseBillingTimesheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.BillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.ActualHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualHours' in table 'AccountTimeExpenseBillingTimesheet' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.ActualHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.BillHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillHours' in table 'AccountTimeExpenseBillingTimesheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.BillHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.TotalAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'AccountTimeExpenseBillingTimesheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualBillingRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.ActualBillingRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualBillingRate' in table 'AccountTimeExpenseBillingTimesheet'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.ActualBillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AccountTimeExpenseBillingTimesheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTaxCodeId1' in table 'AccountTimeExpenseBillingTimesheet'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTaxCodeId2' in table 'AccountTimeExpenseBillingTimesheet'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCode1' in table 'AccountTimeExpenseBillingTimesheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCode2' in table 'AccountTimeExpenseBillingTimesheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingTimesheetId() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingTimesheetIdColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingTimesheetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingId() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingIdColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTimeExpenseBillingIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'AccountTimeExpenseBillingTimesheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.CreatedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByEmployeeId' in table 'AccountTimeExpenseBillingTimeshee"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'AccountTimeExpenseBillingTimesheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'AccountTimeExpenseBillingTimesh"& _ 
                            "eet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectTaskIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectTaskId' in table 'AccountTimeExpenseBillingTimeshe"& _ 
                            "et' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeEntryId' in table 'AccountTimeExpenseBillingTi"& _ 
                            "mesheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountEmployeeTimeEntryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingRow() As AccountTimeExpenseBillingRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountTimeExpenseBillingTimesheet_AccountTimeExpenseBilling")),AccountTimeExpenseBillingRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountTimeExpenseBillingTimesheet_AccountTimeExpenseBilling"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectIdNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountProjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingRateNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.BillingRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingRateNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.BillingRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActualHoursNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.ActualHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActualHoursNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.ActualHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillHoursNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.BillHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillHoursNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.BillHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActualBillingRateNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.ActualBillingRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActualBillingRateNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.ActualBillingRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxCodeId1Null() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxCodeId1Null()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxCodeId2Null() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxCodeId2Null()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.AccountTaxCodeId2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxCode1Null() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxCode1Null()
            Me(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxCode2Null() As Boolean
            Return Me.IsNull(Me.tableAccountTimeExpenseBillingTimesheet.TaxCode2Column)
        End Function
        
    End Class
    
End Class
