' Typed row classes give strongly typed access to the columns of three tables in TimeLiveDataSet,
' built on System.Data.DataRow. Each row class keeps a reference to its owning typed table, taken
' in the constructor. Every property getter or setter indexes the base row with a DataColumn
' object fetched from that table. Getters convert the stored object to the property type: guarded
' getters turn the InvalidCastException raised by a DBNull value into a StrongTypingException, and
' unguarded ones let the cast exception escape. Is...Null and Set...Null pairs let callers test
' for or store DBNull, so the usual order is to check a column before reading its typed property.
Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountRoleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the MasterAccountRoleId column of this row holds DBNull, by calling
        ''' DataRow.IsNull with the column object from the row's typed table. Callers can check this
        ''' before reading a typed value from the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterAccountRoleIdNull() As Boolean
            ' Passing the DataColumn object instead of a column name skips a lookup by name on
            ' each call and cannot fail on a misspelled name.
            Return Me.IsNull(Me.tablevueAccountRole.MasterAccountRoleIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in MasterAccountRoleId through the row indexer, which performs a normal
        ''' DataRow assignment. ColumnChanging and ColumnChanged fire, and if the column does not
        ''' allow DBNull the assignment throws NoNullAllowedException instead of clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterAccountRoleIdNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker DataRow uses for a
            ' missing value. After this line IsMasterAccountRoleIdNull returns True.
            Me(Me.tablevueAccountRole.MasterAccountRoleIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests IsSystemRole for DBNull only: any stored value, whatever its content, yields False
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsSystemRoleNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountRole.IsSystemRoleColumn)
        End Function
        
        ''' <summary>
        ''' Clears IsSystemRole to DBNull under the same rules as SetMasterAccountRoleIdNull: column
        ''' events run, and a column that forbids DBNull rejects the assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsSystemRoleNull()
            Me(Me.tablevueAccountRole.IsSystemRoleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GenericCountRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row, cached once so that each access can reach
        ''' TotalCountColumn without casting Me.Table every time.
        ''' </summary>
        Private tableGenericCount As GenericCountDataTable
        
        ''' <summary>
        ''' Friend limits construction to this assembly. DataRowBuilder is handed out by the
        ''' DataTable machinery when a table creates a row, so a row is obtained from its table
        ''' rather than built on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table; only
            ' after that does Me.Table return the owner used on the next line.
            MyBase.New(rb)
            ' Narrows the owner to GenericCountDataTable. If the builder belonged to a table of
            ' another type, this cast throws InvalidCastException and construction fails.
            Me.tableGenericCount = CType(Me.Table,GenericCountDataTable)
        End Sub
        
        ''' <summary>
        ''' TotalCount is the one column this row class exposes, typed as Integer, so a count
        ''' outside the Int32 range cannot be represented through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalCount() As Integer
            Get
                ' Example: when the column holds 42, the boxed Integer converts and 42 is
                ' returned. When it holds DBNull, CType raises InvalidCastException, and the Catch
                ' replaces it with a StrongTypingException that names the column and table and
                ' keeps the cast failure as InnerException.
                Try 
                    Return CType(Me(Me.tableGenericCount.TotalCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCount' in table 'GenericCount' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed and assigned through the DataRow indexer, which checks it
                ' against the column's type and constraints and raises column-change events. A
                ' setter of type Integer has no way to express DBNull.
                Me(Me.tableGenericCount.TotalCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call before reading TotalCount: when this returns True the getter would throw
        ''' StrongTypingException, so callers branch here to supply their own default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull(Me.tableGenericCount.TotalCountColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into TotalCount, the only way to empty the column given the setter's
        ''' Integer type. Afterwards IsTotalCountNull returns True until a number is stored again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalCountNull()
            Me(Me.tableGenericCount.TotalCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueExternalAccountEmployeeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning vueExternalAccountEmployeeDataTable, captured in the constructor and never
        ''' reassigned. Every property below uses it to fetch its DataColumn.
        ''' </summary>
        Private tablevueExternalAccountEmployee As vueExternalAccountEmployeeDataTable
        
        ''' <summary>
        ''' Built only by table code in this assembly through a DataRowBuilder. The base call binds
        ''' the row to its table before the cast below needs Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row type to vueExternalAccountEmployeeDataTable: a builder from
            ' any other table type makes construction throw InvalidCastException.
            Me.tablevueExternalAccountEmployee = CType(Me.Table,vueExternalAccountEmployeeDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the guarded getters further down, AccountEmployeeId has no Try. A DBNull in this
        ''' column therefore surfaces as a bare InvalidCastException rather than
        ''' StrongTypingException, and callers catching only the latter would miss it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueExternalAccountEmployee.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                ' CType from DBNull to String fails just as a numeric cast does. FirstName, with
                ' no Try, therefore throws InvalidCastException for a null column rather than
                ' returning Nothing or an empty string.
                Return CType(Me(Me.tablevueExternalAccountEmployee.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tablevueExternalAccountEmployee.LastNameColumn),String)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                ' EMailAddress is stored exactly as given: the setter neither trims nor validates
                ' the text, and any length limit comes from the column's MaxLength check during
                ' the DataRow assignment.
                Return CType(Me(Me.tablevueExternalAccountEmployee.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.EMailAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DepartmentName has a matching IsDepartmentNameNull below, so callers can test this
        ''' column before reading it. The getter's Try converts a DBNull cast failure into
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartmentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.DepartmentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is built from two string literals joined with &, and the split
                    ' falls mid-word, so a text search for the full message will not find it in
                    ' one piece.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentName' in table 'vueExternalAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.DepartmentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                ' Role, like AccountId below, reads without a guard. A DBNull in either column
                ' throws InvalidCastException straight from CType.
                Return CType(Me(Me.tablevueExternalAccountEmployee.RoleColumn),String)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueExternalAccountEmployee.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountLocation() As String
            Get
                Try 
                    ' AccountLocation is guarded. This text and the numeric AccountLocationId
                    ' further down are separate columns, and the setters do not keep them in step,
                    ' so writing one leaves the other as it was.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.AccountLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountLocation' in table 'vueExternalAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Password() As String
            Get
                ' Password is read and written as a plain String with no guard: a DBNull value
                ' throws InvalidCastException, and the setter stores exactly the string it
                ' receives, with no transformation in this class.
                Return CType(Me(Me.tablevueExternalAccountEmployee.PasswordColumn),String)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountDepartmentId() As Integer
            Get
                Try 
                    ' AccountDepartmentId pairs with DepartmentName above. As with the location
                    ' pair, setting the id does not update the name column, so callers changing
                    ' one must set the other themselves.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.AccountDepartmentIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDepartmentId' in table 'vueExternalAccountEmployee' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountDepartmentIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountLocationId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.AccountLocationIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountLocationId' in table 'vueExternalAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountLocationIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingTypeId() As Integer
            Get
                Try 
                    ' BillingTypeId and BillingType form another id and text pair that is kept
                    ' independently. Both getters are guarded, so either may be DBNull without
                    ' affecting reads of the other.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.BillingTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeId' in table 'vueExternalAccountEmployee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.BillingTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.BillingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingType' in table 'vueExternalAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.BillingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    ' EmployeeName is a separate column from FirstName and LastName. Nothing here
                    ' derives it from them, so editing either name leaves EmployeeName unchanged.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueExternalAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClockStartEnd() As Boolean
            Get
                Try 
                    ' For Boolean columns the guard matters: a DBNull does not read as False but
                    ' throws. With the guard, the caller gets StrongTypingException and must
                    ' decide what a missing flag means.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.ShowClockStartEndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClockStartEnd' in table 'vueExternalAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.ShowClockStartEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeZoneId() As Byte
            Get
                ' TimeZoneId is read as a Byte, which limits it to 0 through 255, and it has no
                ' Try, so a DBNull throws InvalidCastException. Under Option Strict Off, assigning
                ' a larger Integer at a call site compiles but throws OverflowException when
                ' converted to Byte.
                Return CType(Me(Me.tablevueExternalAccountEmployee.TimeZoneIdColumn),Byte)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.TimeZoneIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterAccountRoleId() As Short
            Get
                Try 
                    ' MasterAccountRoleId is a Short, so values run from -32768 to 32767, and a
                    ' wider value assigned at a call site overflows on conversion. The getter is
                    ' guarded, so a DBNull surfaces as StrongTypingException.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.MasterAccountRoleIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterAccountRoleId' in table 'vueExternalAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.MasterAccountRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultCurrencyId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.DefaultCurrencyIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultCurrencyId' in table 'vueExternalAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.DefaultCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryId() As Short
            Get
                ' CountryId is a Short without a guard. Unlike DefaultCurrencyId just above, a
                ' DBNull here escapes as InvalidCastException.
                Return CType(Me(Me.tablevueExternalAccountEmployee.CountryIdColumn),Short)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.CountryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    ' CultureInfoName returns the raw stored text. Nothing here checks that it
                    ' names a valid culture, so any parsing, and any failure, happens wherever the
                    ' caller uses it.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueExternalAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.CultureInfoNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryFormat() As String
            Get
                Try 
                    ' TimeEntryFormat likewise returns its text unchanged, and its interpretation
                    ' is left entirely to callers.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.TimeEntryFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryFormat' in table 'vueExternalAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.TimeEntryFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowedAccessFromIP() As String
            Get
                Try 
                    ' AllowedAccessFromIP is passed through as an opaque string: this class
                    ' neither parses nor validates it, and a DBNull surfaces as
                    ' StrongTypingException.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.AllowedAccessFromIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowedAccessFromIP' in table 'vueExternalAccountEmployee' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AllowedAccessFromIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRoleId() As Integer
            Get
                ' AccountRoleId is an Integer with no guard, whereas MasterAccountRoleId is a
                ' guarded Short, so the two ids differ in both width and null handling.
                Return CType(Me(Me.tablevueExternalAccountEmployee.AccountRoleIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountSessionTimeout() As Integer
            Get
                Try 
                    ' AccountSessionTimeout is returned as stored, with no unit conversion or
                    ' bounds applied here; zero or negative values pass through unchanged.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.AccountSessionTimeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountSessionTimeout' in table 'vueExternalAccountEmployee' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountSessionTimeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCompletedTasksInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.ShowCompletedTasksInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCompletedTasksInTimeSheet' in table 'vueExternalAccountEmpl"& _ 
                            "oyee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.ShowCompletedTasksInTimeSheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencySymbol() As String
            Get
                Try 
                    ' CurrencySymbol is stored independently of DefaultCurrencyId, so changing the
                    ' id through its setter leaves the symbol text untouched.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.CurrencySymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencySymbol' in table 'vueExternalAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.CurrencySymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsCompanyOwnLogo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.IsCompanyOwnLogoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCompanyOwnLogo' in table 'vueExternalAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.IsCompanyOwnLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpiryActivation() As String
            Get
                Try 
                    ' AccountExpiryActivation and LicenseActivation are typed as String, so
                    ' whatever they hold is returned as text, with no date or number parsing here.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.AccountExpiryActivationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountExpiryActivation' in table 'vueExternalAccountEmployee'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.AccountExpiryActivationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseActivation() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.LicenseActivationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseActivation' in table 'vueExternalAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.LicenseActivationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeTypeId() As Byte
            Get
                Try 
                    ' EmployeeTypeId is a guarded Byte, unlike the unguarded Byte TimeZoneId: a
                    ' DBNull here gives StrongTypingException instead of a bare cast failure.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.EmployeeTypeIdColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeTypeId' in table 'vueExternalAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.EmployeeTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExternalUserClientId() As Integer
            Get
                Try 
                    ' ExternalUserClientId is linked to PartyName and PartyNick below only by
                    ' sharing a row. Each setter updates its own column and never the others.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.ExternalUserClientIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalUserClientId' in table 'vueExternalAccountEmployee' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.ExternalUserClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.PartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartyName' in table 'vueExternalAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.PartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyNick() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueExternalAccountEmployee.PartyNickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartyNick' in table 'vueExternalAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.PartyNickColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDisabled() As Boolean
            Get
                Try 
                    ' IsDisabled is a stored flag only: no other member of this row class consults
                    ' it, so acting on it is up to callers.
                    Return CType(Me(Me.tablevueExternalAccountEmployee.IsDisabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDisabled' in table 'vueExternalAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueExternalAccountEmployee.IsDisabledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException that DepartmentName's getter throws on
        ''' DBNull. For columns without such a method, DataRow.IsNull with the matching column from
        ''' the table gives the same test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartmentNameNull() As Boolean
            Return Me.IsNull(Me.tablevueExternalAccountEmployee.DepartmentNameColumn)
        End Function
        
    End Class
    
End Class
