' Gives typed access to one row of the AccountEmployeeTimeEntry table of this DataSet. Each scalar
' property reads its column through the row indexer, converts the Object to the property's type
' and, in most getters, turns a failed conversion into a StrongTypingException; each setter writes
' straight back through the same indexer. The parent-row properties find related rows by looking
' up a named relation in the table's ParentRelations on every call. The Is...Null and Set...Null
' pairs test for DBNull or write it to the nullable columns. Because most getters throw when a
' column holds DBNull, callers should test the column for null before reading it rather than rely
' on catching the exception.
Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountEmployeeTimeEntryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' With Just My Code enabled, the debugger steps over these accessors by default. A
        ''' breakpoint set inside one is only hit when that option is off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodId() As System.Guid
            Get
                ' Only InvalidCastException is caught, which is what the cast raises when the
                ' column holds DBNull. Other failures pass through unwrapped, such as
                ' DeletedRowInaccessibleException when reading a deleted row.
                Try 
                    ' The indexer returns the proposed value while an edit is open and the current
                    ' value otherwise. CType to Guid is a direct unbox, so a stored value of any
                    ' other type fails the same way DBNull does.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriodIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    ' The message is one string split across two source lines with a line
                    ' continuation. The original cast exception is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeEntryPeriodId' in table 'AccountEmployeeT"& _ 
                            "imeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit the value is only proposed until EndEdit. Outside an edit, the
                ' change events fire at once and an Unchanged row becomes Modified. Guid is a
                ' value type, so assigning Nothing stores Guid.Empty as a real value rather than
                ' DBNull.
                Me(Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriodIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a Guid that is read and written exactly like AccountEmployeeTimeEntryPeriodId
        ''' above, so the notes there on DBNull, open edits and Guid.Empty hold for this column too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingTimesheetId() As System.Guid
            Get
                ' Only the cast is guarded. If the column object passed to the indexer does not
                ' belong to this row's table, the indexer throws ArgumentException, and that
                ' exception passes through unwrapped.
                Try 
                    ' Nothing checks for DBNull before the cast, so a failed cast is the only
                    ' signal. To test the column without raising an exception, call the row's
                    ' IsNull on this column first.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.AccountTimeExpenseBillingTimesheetIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, so a log line shows which
                    ' field was empty. Every wrapped getter in this class uses the same wording.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeExpenseBillingTimesheetId' in table 'AccountEmplo"& _ 
                            "yeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Guid, so this property cannot clear the column. Writing
                ' DBNull takes the row indexer with Convert.DBNull.
                Me(Me.tableAccountEmployeeTimeEntry.AccountTimeExpenseBillingTimesheetIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull in this column reads as an exception, not as False. A row whose Billed value
        ''' was never given anything other than DBNull cannot be read through this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billed() As Boolean
            Get
                Try 
                    ' CType from Object to Boolean goes through the Visual Basic runtime
                    ' conversion rather than a plain unbox. A non-Boolean value that converts
                    ' still reads, for example an Integer 0 reads as False.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.BilledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billed' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores False, not DBNull.
                Me(Me.tableAccountEmployeeTimeEntry.BilledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works like the other Guid columns. Guid.Empty is a real stored value here, so code that
        ''' uses Guid.Empty to mean "no approval project" has to test for it itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryApprovalProjectId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeEntryApprovalProjectId' in table 'AccountEmp"& _ 
                            "loyeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the creating employee's id as a plain Integer. Nothing here ties it to an employee
        ''' row, and the setter accepts any Integer, negatives included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Try 
                    ' The Integer conversion rounds half to even. If a Decimal 2.5 were stored it
                    ' would read as 2, and 3.5 would read as 4.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CreatedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByEmployeeId' in table 'AccountEmployeeTimeEntry' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0, which then reads back as a real id of 0 rather than
                ' failing as DBNull would.
                Me(Me.tableAccountEmployeeTimeEntry.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' None of the other setters here write this column, so changing a row through them leaves
        ''' the modifier id as it was unless the caller also assigns this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.ModifiedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'AccountEmployeeTimeEntry' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The time-off flag is a separate column from AccountTimeOffTypeId and
        ''' AccountEmployeeTimeOffRequestId. Setting or clearing it does not set or clear those ids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsTimeOff() As Boolean
            Get
                ' This getter has no Try block. A DBNull here surfaces as a plain
                ' InvalidCastException, so a handler that only catches StrongTypingException will
                ' not see it.
                Return CType(Me(Me.tableAccountEmployeeTimeEntry.IsTimeOffColumn),Boolean)
            End Get
            Set
                ' Writing a Boolean replaces a DBNull, so after any assignment the unguarded
                ' getter above reads without error.
                Me(Me.tableAccountEmployeeTimeEntry.IsTimeOffColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hours is stored as given, with no range or sign check, so zero or a negative value goes
        ''' in unchanged. These accessors never compute it from the StartTime and EndTime columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hours() As Decimal
            Get
                Try 
                    ' Decimal keeps fractional hours exact, so entries of 7.25 and 0.75 sum to
                    ' exactly 8.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.HoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.HoursColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written on its own, apart from IsTimeOff. A row can therefore hold a time-off
        ''' type id while IsTimeOff is False, or the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffTypeId() As System.Guid
            Get
                Try 
                    ' Where this column may hold DBNull, for example on an ordinary work entry,
                    ' test it with IsNull on the column before calling this getter.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.AccountTimeOffTypeIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeOffTypeId' in table 'AccountEmployeeTimeEntry' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.AccountTimeOffTypeIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the type id, this setter writes only its own column, so the request id and the type
        ''' id can be assigned in either order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeOffRequestId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeOffRequestIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeOffRequestId' in table 'AccountEmployeeTimeE"& _ 
                            "ntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeOffRequestIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from IsTimeOff. Neither setter reads or updates the other flag, so any rule
        ''' that links the two is kept outside these accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsTimeOffConsumed() As Boolean
            Get
                Try 
                    ' Unlike IsTimeOff above, DBNull here is reported as StrongTypingException.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.IsTimeOffConsumedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTimeOffConsumed' in table 'AccountEmployeeTimeEntry' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.IsTimeOffConsumedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored as a whole Integer, so a fractional percentage cannot be kept. Under
        ''' Option Strict Off, assigning a Decimal 12.5 converts implicitly with banker's rounding
        ''' and stores 12, while 13.5 stores 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Percentage() As Integer
            Get
                Try 
                    ' This property checks no range. Any Integer, including a negative value or
                    ' one above 100, is stored and returned as given.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.PercentageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.PercentageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the first of fifteen free-text columns. All of them share the same getter and
        ''' setter shape and differ only in the column object they pass to the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField1() As String
            Get
                Try 
                    ' DBNull throws here rather than returning Nothing or an empty string. A blank
                    ' custom field reads without error only if it is stored as an empty string.
                    ' The same holds for all fifteen custom fields.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField1' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength set, the DataRow rejects a longer string with an
                ' ArgumentException at this assignment.
                Me(Me.tableAccountEmployeeTimeEntry.CustomField1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing trims or changes case on read or write. The string comes back exactly as stored,
        ''' so " A" and "A" are different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField2' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField3() As String
            Get
                Try 
                    ' CType from Object to String goes through the Visual Basic runtime
                    ' conversion. That conversion raises the InvalidCastException for a DBNull
                    ' value, which the Catch below rewraps.
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField3' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To read a field that may be blank without an exception, check IsNull on
        ''' CustomField4Column first and fall back to a value such as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField4' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField5' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside BeginEdit, CancelEdit throws away a value written here and restores the earlier
        ''' one, because until EndEdit the write is only proposed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField6' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The custom fields carry no meaning in these accessors. Any label, format or validation
        ''' for them comes from the code that reads them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField7' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField8' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading one custom field never touches another, so a DBNull in CustomField9 does not
        ''' stop CustomField8 or CustomField10 from reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField9' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField10' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField11() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField11' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField12() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField12' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField13() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField13' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField14() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField14' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField14Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the fifteen custom fields. The properties after it return rows of other tables
        ''' rather than column values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField15() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntry.CustomField15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField15' in table 'AccountEmployeeTimeEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntry.CustomField15Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The CType here is a reference conversion and sits outside any Try, so any failure during
        ''' this navigation surfaces unwrapped rather than as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodRow() As AccountEmployeeTimeEntryPeriodRow
            Get
                ' The relation is looked up by name on every call, so the name must match the
                ' schema exactly. GetParentRow returns Nothing when the foreign key columns are
                ' DBNull or no parent row matches, so test the result before use.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod")),AccountEmployeeTimeEntryPeriodRow)
            End Get
            Set
                ' Assigning a parent copies its key values into this row's foreign key columns.
                ' Assigning Nothing sets those columns to DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodListRow() As AccountEmployeeTimeEntryPeriodListRow
            Get
                ' This relation name differs from the one above only by the trailing "1". Each
                ' property reads through its own relation and returns its own row type, so the two
                ' names must not be swapped.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1")),AccountEmployeeTimeEntryPeriodListRow)
            End Get
            Set
                ' The write goes to the child key columns that this relation defines. If those are
                ' the same columns used by the other period relation, the change is seen through
                ' both parent properties.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1"))
            End Set
        End Property
        
        ''' <summary>
        ''' Navigation searches only the rows already loaded into this DataSet. A parent that exists
        ''' only in the database is not fetched, so the getter returns Nothing until that row is
        ''' loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryApprovalProjectRow() As AccountEmployeeTimeEntryApprovalProjectRow
            Get
                ' Returns Nothing when no approval project row matches, just as the period lookups
                ' do.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject")),AccountEmployeeTimeEntryApprovalProjectRow)
            End Get
            Set
                ' SetParentRow rejects a row that does not belong to the relation's parent table,
                ' so a row taken from another DataSet's table cannot be assigned here.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject"))
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before casting the StartTime value, because a direct cast of DBNull throws.
        ''' SetStartTimeNull is the matching way to clear the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartTimeNull() As Boolean
            ' True only when the column holds DBNull. A default value such as an empty string or
            ' Guid.Empty counts as set.
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntry.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartTimeNull()
            ' Writes DBNull. If the column disallows nulls this throws NoNullAllowedException, and
            ' inside an open edit the change is only proposed until EndEdit.
            Me(Me.tableAccountEmployeeTimeEntry.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only EndTime. Nothing here requires EndTime to be set whenever StartTime is, or
        ''' checks that it comes after StartTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntry.EndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEndTimeNull()
            ' Clearing EndTime leaves StartTime and Hours as they were. Hours is not recalculated
            ' from the times here.
            Me(Me.tableAccountEmployeeTimeEntry.EndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectIdNull() As Boolean
            ' Returns False for Guid.Empty, so an empty id is not treated as "no project" here.
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntry.AccountProjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectIdNull()
            ' Clears only this column; AccountProjectTaskId keeps whatever value it had.
            Me(Me.tableAccountEmployeeTimeEntry.AccountProjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tested apart from IsAccountProjectIdNull, so the project id and the task id can each be
        ''' DBNull on its own, both together, or neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntry.AccountProjectTaskIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectTaskIdNull()
            ' Clears only the task id; the project id is left as it is.
            Me(Me.tableAccountEmployeeTimeEntry.AccountProjectTaskIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            ' True only for DBNull. An empty description string reads as present.
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntry.DescriptionColumn)
        End Function
        
        ''' <summary>
        ''' After this writes DBNull, IsDescriptionNull returns True. Writing an empty string
        ''' through the indexer instead would make it return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAccountEmployeeTimeEntry.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
