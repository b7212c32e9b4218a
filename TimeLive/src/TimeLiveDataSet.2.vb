' Gives typed access to one row of the pending expense-approval email view inside TimeLiveDataSet.
' Every property and helper reaches its cell through the DataRow indexer. Each passes a DataColumn
' taken from the row's table field tablevueAccountExpenseEntryApprovalPendingEmailWithPreference,
' so they all share that table's column objects and this row's stored values. Most getters convert
' the stored Object with CType and turn an InvalidCastException from a DBNull cell into a
' StrongTypingException, while the setters write the given value straight into the cell. Paired
' Is...Null and Set...Null members test for and store DBNull. A caller should test a nullable
' column with its Is...Null function before reading its typed property, and use Set...Null rather
' than a setter to empty a column.
Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class vueAccountExpenseEntryApprovalPendingEmailWithPreferenceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger step over this property when Just
        ''' My Code is on, so a StrongTypingException raised here is usually reported at the calling
        ''' line rather than inside the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                ' A DBNull value makes the CType cast fail with InvalidCastException. The catch
                ' turns that into a StrongTypingException that names the column and keeps the cast
                ' error as the inner exception. Callers that may meet an unset send time should
                ' test IsScheduledEmailSendTimeNull before reading.
                Try
                    ' CType from Object goes through the Visual Basic conversion helpers. A stored
                    ' Date comes back with its time part and Kind unchanged, and only DBNull or a
                    ' value that cannot become a Date reaches the catch.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The two string literals are joined at run time, so the message carries the
                    ' table name unbroken. Only InvalidCastException is caught; any other
                    ' exception from the indexer passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'vueAccountExpenseEntryApprovalP"& _ 
                            "endingEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so this setter cannot store DBNull. Use
                ' SetScheduledEmailSendTimeNull to clear the time instead.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull last-sent time throws instead of returning a default Date. The getter never
        ''' yields Date.MinValue for a null, so comparing against that value will not detect a row
        ''' that was never sent. Test IsLastScheduledEmailSentTimeNull instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastScheduledEmailSentTime() As Date
            Get
                ' If the row has been deleted, the indexer throws DeletedRowInaccessibleException
                ' before any cast happens, and this Try does not catch it.
                Try
                    ' While the row is inside BeginEdit, the indexer returns the proposed value,
                    ' so a time assigned during the edit is visible here before EndEdit.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.LastScheduledEmailSentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' Example: a row loaded with no sent time throws here on first read. After the
                    ' setter stores a Date, the same read returns that Date, and
                    ' SetLastScheduledEmailSentTimeNull brings back the throwing state.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastScheduledEmailSentTime' in table 'vueAccountExpenseEntryApprov"& _ 
                            "alPendingEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date cannot carry DBNull through this setter. Use
                ' SetLastScheduledEmailSentTimeNull to mark the time as unset.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.LastScheduledEmailSentTimeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType to String on a DBNull cell fails inside the Visual Basic conversion helper, and
        ''' that failure is the InvalidCastException this unwrapped getter lets through to the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                ' This getter has no Try block. A DBNull value here reaches the caller as a plain
                ' InvalidCastException rather than a StrongTypingException, so a handler written
                ' for the other getters will not catch it.
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.EMailAddressColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and, outside an edit, moves an Unchanged row to Modified. The setter
                ' itself applies no check to the address text.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.EMailAddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull culture name throws rather than returning Nothing or an empty string. Test
        ''' IsCultureInfoNameNull before handing the name to any culture lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                ' The culture name comes back exactly as stored: this getter neither trims it nor
                ' checks that it names a known culture.
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueAccountExpenseEntryApprovalPendingE"& _ 
                            "mailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit this assignment is held as a proposed value, and CancelEdit
                ' discards it. The same holds for every setter in this row.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.CultureInfoNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull manager id throws instead of reading as zero. For this column, zero always
        ''' means a stored value, not an absent manager.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeManagerId() As Integer
            Get
                ' CType to Integer follows the Visual Basic conversion rules, so a stored 42
                ' returns 42 and a stored 0 returns 0. Only DBNull, or a value that cannot become
                ' an Integer, lands in the catch.
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.EmployeeManagerIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeManagerId' in table 'vueAccountExpenseEntryApprovalPendingE"& _ 
                            "mailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Integer cannot carry DBNull through this setter. Use SetEmployeeManagerIdNull to
                ' clear the id.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.EmployeeManagerIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull sheet id throws rather than returning Guid.Empty. Test
        ''' IsAccountEmployeeExpenseSheetIdNull to tell an unset id from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeExpenseSheetId() As Global.System.Guid
            Get
                Try
                    ' Guid is not a Visual Basic primitive, so this CType unboxes the stored Guid.
                    ' Any cell that does not hold a boxed Guid, DBNull included, raises the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AccountEmployeeExpenseSheetIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    ' Example: a row whose sheet id cell is DBNull throws here with the column
                    ' name in the message, while a row holding any Guid returns that Guid
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeExpenseSheetId' in table 'vueAccountExpenseEntryAp"& _ 
                            "provalPendingEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Guid is a value type, so an empty sheet id has to be written with
                ' SetAccountEmployeeExpenseSheetIdNull, not through this setter.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AccountEmployeeExpenseSheetIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter does no null check of its own. To read this date without risking an
        ''' exception, test the row's IsNull with the table's ExpenseSheetDateColumn first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseSheetDate() As Date
            Get
                ' Like EMailAddress, this getter has no Try block. A DBNull sheet date surfaces as
                ' InvalidCastException, not StrongTypingException.
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ExpenseSheetDateColumn),Date)
            End Get
            Set
                ' The Date is stored as given. This setter does not round to whole days, so any
                ' time part carried in the value stays in the cell.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ExpenseSheetDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull currency code throws rather than returning Nothing or an empty string. Test
        ''' IsBaseCurrencyCodeNull before formatting amounts with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCurrencyCode() As String
            Get
                Try
                    ' The currency code comes back as stored, with no change of case and no length
                    ' check.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.BaseCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCurrencyCode' in table 'vueAccountExpenseEntryApprovalPending"& _ 
                            "EmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                ' The code is stored unvalidated, and the write touches only
                ' BaseCurrencyCodeColumn, so amounts already in the row keep their values.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.BaseCurrencyCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A null weekday flag does not read as False; the getter throws. Any schedule check over
        ''' the seven day flags must call the matching Is...Null function first, or one unset day
        ''' stops the whole check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Monday() As Boolean
            Get
                Try
                    ' Example: with Monday holding True and Tuesday holding DBNull, this read
                    ' returns True, while a read of Tuesday throws a StrongTypingException that
                    ' names the column 'Tuesday'.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.MondayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monday' in table 'vueAccountExpenseEntryApprovalPendingEmailWithP"& _ 
                            "reference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Boolean cannot carry DBNull through this setter. Use SetMondayNull to clear the
                ' flag.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.MondayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as Monday; IsTuesdayNull is the null test for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tuesday() As Boolean
            Get
                Try
                    ' Tuesday uses the same cast and catch as Monday, so the same DBNull rule and
                    ' the same exception type apply.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.TuesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tuesday' in table 'vueAccountExpenseEntryApprovalPendingEmailWithP"& _ 
                            "reference' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Boolean written here replaces DBNull as well, so after this assignment
                ' IsTuesdayNull returns False.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.TuesdayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each day flag lives in its own column, so a True here says nothing about the other six
        ''' days.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wednesday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.WednesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wednesday' in table 'vueAccountExpenseEntryApprovalPendingEmailWith"& _ 
                            "Preference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.WednesdayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading Thursday touches only ThursdayColumn, so a DBNull in another day's column cannot
        ''' make this getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Thursday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ThursdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thursday' in table 'vueAccountExpenseEntryApprovalPendingEmailWith"& _ 
                            "Preference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ThursdayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Friday makes this read throw a StrongTypingException naming 'Friday', whatever
        ''' values the other days hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Friday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.FridayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Friday' in table 'vueAccountExpenseEntryApprovalPendingEmailWithPr"& _ 
                            "eference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.FridayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Saturday writes one Boolean cell and raises the table's column change events for
        ''' SaturdayColumn alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saturday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SaturdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saturday' in table 'vueAccountExpenseEntryApprovalPendingEmailWith"& _ 
                            "Preference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SaturdayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: with Sunday stored as False and the other six days as True, this read returns
        ''' False and each of the other six reads returns True, provided none of the seven cells is
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sunday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SundayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sunday' in table 'vueAccountExpenseEntryApprovalPendingEmailWithPr"& _ 
                            "eference' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning False stores a real False, so the day then reads as off instead of
                ' throwing.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SundayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rejected reads RejectedColumn, which is a different column from IsRejectedColumn.
        ''' IsIsRejectedNull does not tell whether this getter will throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountExpenseEntryApprovalPendingEmailWith"& _ 
                            "Preference' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter writes only RejectedColumn, so IsRejectedColumn keeps whatever value
                ' it held before.
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.RejectedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull submitted flag throws rather than reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                ' A stored False returns False without error. A row whose flag was never set can
                ' be told apart from one that is not submitted only by a null test on
                ' SubmittedColumn.
                Try
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SubmittedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submitted' in table 'vueAccountExpenseEntryApprovalPendingEmailWith"& _ 
                            "Preference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SubmittedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull submitted date throws. A row can have Submitted set while this column is still
        ''' DBNull, because the two are stored independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittedDate() As Date
            Get
                Try
                    ' The stored date comes back with its time part, so a comparison against a
                    ' calendar day has to drop the time first.
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SubmittedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittedDate' in table 'vueAccountExpenseEntryApprovalPendingEma"& _ 
                            "ilWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.SubmittedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaderEmployeeIdNull() As Boolean
            ' DataRow.IsNull reads the row's default version, so during an edit it reports on the
            ' proposed value rather than the last accepted one.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.LeaderEmployeeIdColumn)
        End Function

        ''' <summary>
        ''' Storing Convert.DBNull makes IsLeaderEmployeeIdNull return True afterwards. The same
        ''' pattern holds for every Set...Null method in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaderEmployeeIdNull()
            ' If the column is defined with AllowDBNull set to False, storing DBNull throws
            ' NoNullAllowedException. Otherwise an Unchanged row becomes Modified, as with any
            ' other write.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.LeaderEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountExternalUserIdNull() As Boolean
            ' Returns True both for a cell that was DBNull when the row was filled and for one
            ' cleared by SetAccountExternalUserIdNull.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AccountExternalUserIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountExternalUserIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AccountExternalUserIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExpenseApprovalIdNull() As Boolean
            ' A True result means only that the approval id cell is DBNull. It says nothing about
            ' the Approved or IsApproved columns.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ExpenseApprovalIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExpenseApprovalIdNull()
            ' Like the other Set...Null methods, this write can be undone with RejectChanges until
            ' AcceptChanges is called on the row.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ExpenseApprovalIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: with ApprovedColumn holding DBNull and IsApprovedColumn holding True, this
        ''' returns True while IsIsApprovedNull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedNull() As Boolean
            ' This checks ApprovedColumn. IsIsApprovedNull below checks the separate
            ' IsApprovedColumn, and the two can differ.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ApprovedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedNull()
            ' This clears only ApprovedColumn. IsApprovedColumn keeps its value, so the result of
            ' IsIsApprovedNull does not change.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ApprovedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsRejectedNull() As Boolean
            ' This checks IsRejectedColumn only. It says nothing about RejectedColumn, which the
            ' Rejected property reads.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.IsRejectedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsRejectedNull()
            ' Example: after this call IsIsRejectedNull returns True, while a Rejected read on a
            ' row whose RejectedColumn holds False still returns False.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.IsRejectedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsApprovedNull() As Boolean
            ' This checks IsApprovedColumn, not ApprovedColumn. Each column needs its own null
            ' test.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.IsApprovedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsApprovedNull()
            ' This clears IsApprovedColumn alone, so ApprovedColumn and the result of
            ' IsApprovedNull keep their prior state.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.IsApprovedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            ' Use this to tell an absent amount from a stored zero. Setting the column null and
            ' storing 0 are different states.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountNull()
            ' Example: an amount of 0 held in the column reads as not null, but after this call
            ' IsAmountNull returns True. A total that skips null amounts therefore skips this row,
            ' yet it would include a stored 0.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEmployeeIdNull() As Boolean
            ' This reports on ApproverEmployeeIdColumn only. EmployeeManagerId has its own column
            ' and its own test, IsEmployeeManagerIdNull.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ApproverEmployeeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEmployeeIdNull()
            ' This clears the approver id only; the approver address in ApproverEmailAddressColumn
            ' is left as it was.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ApproverEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEmailAddressNull() As Boolean
            ' ApproverEmailAddressColumn is distinct from EMailAddressColumn. A True result here
            ' says nothing about the EMailAddress property.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ApproverEmailAddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEmailAddressNull()
            ' Clearing the approver address leaves EMailAddressColumn, which the EMailAddress
            ' getter reads, as it was.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ApproverEmailAddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScheduledEmailSendTimeNull() As Boolean
            ' True when the send time is DBNull, either as loaded or after
            ' SetScheduledEmailSendTimeNull. The typed getter throws exactly in that case.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ScheduledEmailSendTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScheduledEmailSendTimeNull()
            ' After this call, reading ScheduledEmailSendTime throws StrongTypingException until a
            ' real Date is assigned again.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.ScheduledEmailSendTimeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastScheduledEmailSentTimeNull() As Boolean
            ' Example: with ScheduledEmailSendTime set and this column DBNull, this returns True
            ' while IsScheduledEmailSendTimeNull returns False, because the two times are tested
            ' separately.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.LastScheduledEmailSentTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastScheduledEmailSentTimeNull()
            ' Unlike SetScheduledEmailSendTimeNull, this leaves the scheduled time in place; only
            ' the last-sent cell becomes DBNull.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.LastScheduledEmailSentTimeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCultureInfoNameNull() As Boolean
            ' This checks the same CultureInfoNameColumn that the CultureInfoName getter reads, so
            ' a False result means that cell is not DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.CultureInfoNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCultureInfoNameNull()
            ' After this call a CultureInfoName read throws until a name is assigned again, so
            ' clear the name only where the readers test IsCultureInfoNameNull first.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.CultureInfoNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeManagerIdNull() As Boolean
            ' Example: a stored manager id of 0 makes this return False and EmployeeManagerId
            ' return 0. Only DBNull, as loaded or after SetEmployeeManagerIdNull, makes it return
            ' True.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.EmployeeManagerIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeManagerIdNull()
            ' Example: after EmployeeManagerId = 7 and then this call, IsEmployeeManagerIdNull
            ' returns True, and the getter throws until an Integer is assigned again.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.EmployeeManagerIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeExpenseSheetIdNull() As Boolean
            ' This tests the same column the AccountEmployeeExpenseSheetId getter reads, so a
            ' False result means that getter finds a value instead of DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AccountEmployeeExpenseSheetIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeExpenseSheetIdNull()
            ' The typed setter cannot carry DBNull for a Guid, so this call is how the sheet id
            ' cell is emptied.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.AccountEmployeeExpenseSheetIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCurrencyCodeNull() As Boolean
            ' This checks BaseCurrencyCodeColumn only. It says nothing about whether Amount is
            ' set; IsAmountNull covers that column.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.BaseCurrencyCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCurrencyCodeNull()
            ' Only the currency code cell becomes DBNull; Amount and every other column are left
            ' untouched.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.BaseCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMondayNull() As Boolean
            ' Call this before reading Monday, because that getter throws on DBNull instead of
            ' returning False.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.MondayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMondayNull()
            ' After this call IsMondayNull returns True and a read of Monday throws, while Tuesday
            ' and the other day flags keep their values.
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.MondayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTuesdayNull() As Boolean
            ' This applies the IsMondayNull test to TuesdayColumn; call it before reading Tuesday.
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreference.TuesdayColumn)
        End Function

    End Class

End Class
