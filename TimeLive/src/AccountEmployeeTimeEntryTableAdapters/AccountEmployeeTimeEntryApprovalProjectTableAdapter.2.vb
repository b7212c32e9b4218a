' Writes approval, in-approval, email-sent and rejection flags for time-entry approval records by
' running prepared SQL commands through the class's shared CommandCollection. Each method takes a
' fixed slot of that collection, from 15 up to 30, and assigns its arguments to the command's
' parameters by position, not by name. Nullable arguments without a value are sent as
' DBNull.Value, so the database sees SQL NULL. The command then runs on the command's own
' connection, and the method returns the row count that ExecuteNonQuery reports. The connection is
' opened only when it is not already open, and it is closed afterwards only when it started out
' Closed, so a caller that opens the connection itself can run several of these updates on it in
' turn.
Namespace AccountEmployeeTimeEntryTableAdapters

    Partial Public Class AccountEmployeeTimeEntryApprovalProjectTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Sends Approved, Rejected and ModifiedOn, the nullable AccountEmployeeId, the period
        ''' Guid, the start and end dates and TimeEntryAccountEmployeeId to command 15, then returns
        ''' the affected row count. Approved and Rejected are both plain Booleans next to each
        ''' other, so a caller who swaps them still compiles and writes the opposite flags. Any
        ''' change to the argument order must be matched by the order of the command's parameter
        ''' list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateApprovedInSpecificEmployeeApprovalProject(ByVal Approved As Boolean, ByVal Rejected As Boolean, ByVal ModifiedOn As Date, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 15 is fixed, and values are matched to parameters by index only, so positions 0
            ' to 7 below must line up with how command 15 declares its parameters; a reordered
            ' parameter list would silently put values in the wrong places.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(15)
            ' Converting a Boolean to Boolean changes nothing; the value is simply boxed into the
            ' parameter's Object-typed Value.
            command.Parameters(0).Value = CType(Approved,Boolean)
            command.Parameters(1).Value = CType(Rejected,Boolean)
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            ' A Nullable without a value cannot be assigned as is, so it is turned into
            ' DBNull.Value; for example, Nothing sends SQL NULL, while 42 sends 42.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(3).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' The period Guid is passed as is, with no check for an empty Guid, so Guid.Empty
            ' reaches the command like any other value.
            command.Parameters(4).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(5).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(6).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(7).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The state is saved before any Open call so the Finally block can tell whether this
            ' method or the caller opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flags enum with Closed = 0, Open = 1 and Executing = 4, so the
            ' And isolates the Open bit; Open plus Executing is 5, and 5 And 1 = 1, so no reopen,
            ' while Closed gives 0 And 1 = 0, so Open is called.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' ExecuteNonQuery returns the number of rows changed by an UPDATE, so 0 means no
                ' row matched the arguments; any SqlException passes out to the caller after the
                ' Finally block runs.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed only when it was Closed on entry; for example, a caller
                ' that opened it for a transaction across several updates keeps it open after this
                ' call.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' The count is returned unchanged, so a caller that must confirm a change has to test
            ' it for a value above zero itself.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses the same eight arguments in the same order as the method above but runs command 16,
        ''' so both commands must declare their parameters in that same order. It returns the row
        ''' count of that update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateApprovedInSpecificExternalUserApprovalProject(ByVal Approved As Boolean, ByVal Rejected As Boolean, ByVal ModifiedOn As Date, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 16 follows the index pattern of the other methods in this file; pointing it at
            ' another slot would run a different statement with these values.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(16)
            command.Parameters(0).Value = CType(Approved,Boolean)
            command.Parameters(1).Value = CType(Rejected,Boolean)
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            ' Nothing for AccountEmployeeId becomes DBNull.Value, so position 3 receives SQL NULL
            ' rather than zero.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(3).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            command.Parameters(4).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(5).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(6).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(7).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' This uses the same open-if-needed check as the other methods, so a caller that has
            ' already opened the connection keeps control of it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count from this call covers only the rows touched by command 16, and nothing
                ' here checks or repeats the other approval commands.
                returnValue = command.ExecuteNonQuery
            Finally
                ' If ExecuteNonQuery throws, this block still runs and closes a connection that
                ' was opened here, so a failed update does not leave it open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 17 with the same eight-value layout as the two methods above. Approved and
        ''' Rejected are set independently, and nothing here stops a caller from passing True for
        ''' both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateApprovedInTeamLeadApprovalProject(ByVal Approved As Boolean, ByVal Rejected As Boolean, ByVal ModifiedOn As Date, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 17 holds the command for this method, and the parameter indices that follow
            ' assume its parameter list matches the order used by commands 15 and 16.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(17)
            command.Parameters(0).Value = CType(Approved,Boolean)
            command.Parameters(1).Value = CType(Rejected,Boolean)
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            ' Position 3 gets NULL when AccountEmployeeId has no value, the same mapping the other
            ' methods use.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(3).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            command.Parameters(4).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(5).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(6).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(7).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The state saved here drives the close decision in Finally; reading it after the Open
            ' call would report Open and leave a connection open that this method opened.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The affected row count is taken straight from the command, and zero is returned
                ' without any error when no row matches.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sets ApprovedByEmployeeId, InApproval and ModifiedOn through command 18 using only four
        ''' values, and AccontEmployeeTimeEntryPeriodId is the only Guid among them. Unlike its
        ''' neighbours, it takes no date range or TimeEntryAccountEmployeeId, and its nullable value
        ''' is at position 0 rather than position 1 or 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInApprovalInAccountEmployeeTimeEntryApprovalProject(ByVal ApprovedByEmployeeId As Global.System.Nullable(Of Integer), ByVal InApproval As Boolean, ByVal ModifiedOn As Date, ByVal AccontEmployeeTimeEntryPeriodId As System.Guid) As Integer
            ' Slot 18 is used here; its parameter list must have the nullable employee id first
            ' and the period Guid last.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(18)
            ' When ApprovedByEmployeeId has no value, DBNull.Value is sent, so passing Nothing
            ' writes or compares SQL NULL instead of a number.
            If (ApprovedByEmployeeId.HasValue = true) Then
                command.Parameters(0).Value = CType(ApprovedByEmployeeId.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(InApproval,Boolean)
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            ' The period Guid goes to the last position, 3, after ModifiedOn.
            command.Parameters(3).Value = CType(AccontEmployeeTimeEntryPeriodId,System.Guid)
            ' Connection handling matches the other methods: it opens only if needed and closes
            ' only what it opened.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The return value is the number of rows changed by command 18.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends InApproval, the nullable AccountEmployeeId, ModifiedOn, the period Guid, the start
        ''' and end dates and TimeEntryAccountEmployeeId to command 19. This seven-value layout,
        ''' with InApproval at position 0 and AccountEmployeeId at position 1, is shared by the four
        ''' InApproval methods that follow, which differ only in the command slot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInApprovalInEmployeeManagerApprovalProject(ByVal InApproval As Boolean, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Date, ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 19 is the first of five adjacent slots, 19 to 23, that take this same parameter
            ' layout.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(19)
            command.Parameters(0).Value = CType(InApproval,Boolean)
            ' Position 1 receives NULL when no AccountEmployeeId is supplied; every other argument
            ' here is a non-nullable value type and is always set.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            command.Parameters(3).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            ' The start and end dates are passed without any check on their order, so an end date
            ' before the start date reaches the command unchanged.
            command.Parameters(4).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(5).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(6).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The connection state is captured before opening, as in the methods above.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count returned reflects the rows changed by command 19 alone.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Same seven-value layout as the method above, run on command 20. Because the arguments
        ''' are set by position, slot 20 must declare InApproval first and
        ''' TimeEntryAccountEmployeeId last.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInApprovalInProjectManagerApprovalProject(ByVal InApproval As Boolean, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Date, ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 20 is specific to this method, and changing the index would run a different
            ' statement with these same values.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(20)
            command.Parameters(0).Value = CType(InApproval,Boolean)
            ' Nothing maps to DBNull.Value at position 1, so the command receives SQL NULL.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            command.Parameters(3).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(4).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(5).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(6).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The connection is opened only when its Open bit is clear, and it is closed in
            ' Finally only if it started Closed.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns rows affected; a value of 0 tells the caller that nothing matched the
                ' period, employee and date arguments.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 21 with the same InApproval layout. It has the same signature as the other
        ''' InApproval methods, so a call to the wrong one compiles cleanly and updates through a
        ''' different command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInApprovalInSpecificEmployeeApprovalProject(ByVal InApproval As Boolean, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Date, ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 21 is used; parameter positions 0 to 6 follow the same order as slots 19 and
            ' 20.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(21)
            command.Parameters(0).Value = CType(InApproval,Boolean)
            ' A missing AccountEmployeeId is sent as DBNull.Value rather than left unset.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            command.Parameters(3).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(4).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(5).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(6).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The saved state lets a caller-opened connection, for example one holding a
            ' transaction, stay open after this call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Any exception from the command propagates; the Finally block below only restores
                ' the connection state.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 22 with the same InApproval argument order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInApprovalInSpecificExternalUserApprovalProject(ByVal InApproval As Boolean, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Date, ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 22, with parameters set at positions 0 to 6.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(22)
            command.Parameters(0).Value = CType(InApproval,Boolean)
            ' Position 1 becomes SQL NULL when AccountEmployeeId has no value.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            command.Parameters(3).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(4).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(5).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(6).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The connection handling matches the other methods, with the same Open-bit test and
            ' the same close-only-if-Closed rule.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The row count from command 22 is returned unchanged.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 23 with the same InApproval layout, the last of the five in slots 19 to 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInApprovalInTeamLeadApprovalProject(ByVal InApproval As Boolean, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal ModifiedOn As Date, ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 23 is used here; its parameter list must follow the order used by slots 19 to
            ' 22.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(23)
            command.Parameters(0).Value = CType(InApproval,Boolean)
            ' Nothing becomes DBNull.Value at position 1, as in the preceding methods.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(1).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            command.Parameters(3).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(4).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(5).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(6).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' Capturing the state before the Open call is needed for the Finally block to tell who
            ' opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The method returns whatever row count the command reports.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sets IsEmailSend for one record identified by AccountEmployeeTimeEntryApprovalProjectId
        ''' through command 24. It takes two values only, and IsEmailSend is a nullable Boolean, so
        ''' it has three outcomes: True, False or SQL NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendByAccountEmployeeTimeEntryApprrovalProjectId(ByVal IsEmailSend As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryApprovalProjectId As System.Guid) As Integer
            ' Slot 24 is used here, with parameter 0 for the flag and parameter 1 for the Guid.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(24)
            ' Passing Nothing sends DBNull.Value, which the database keeps apart from False, so a
            ' caller that means "not sent" should pass False rather than Nothing.
            If (IsEmailSend.HasValue = true) Then
                command.Parameters(0).Value = CType(IsEmailSend.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
            ' Connection handling is the same as in the other methods.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' With a single-record key, the result is normally 0 or 1, though the count comes
                ' straight from the command.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sets IsEmailSend through command 25 for records matched by the period Guid, the nullable
        ''' AccountEmployeeId, the date range and TimeEntryAccountEmployeeId. In this group the
        ''' period Guid is at position 1, before AccountEmployeeId at position 2, which is the
        ''' reverse of the InApproval methods, so the parameter order cannot be copied between the
        ''' two groups. The four methods that follow share this six-value layout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendInEmployeeManagerApprovalProject(ByVal IsEmailSend As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 25 is the first of five slots, 25 to 29, that use this IsEmailSend layout.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(25)
            ' The first nullable, IsEmailSend, goes to position 0 and becomes SQL NULL when it has
            ' no value.
            If (IsEmailSend.HasValue = true) Then
                command.Parameters(0).Value = CType(IsEmailSend.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            ' The second nullable, AccountEmployeeId, is handled the same way at position 2, so
            ' either or both can be NULL on a call.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            command.Parameters(3).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(4).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(5).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The state is saved so a caller's open connection is left open afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows whose flag command 25 changed.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Same six-value IsEmailSend layout as the method above, run on command 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendInProjectManagerApprovalProject(ByVal IsEmailSend As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 26; positions 0 to 5 must match the order used by slot 25.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(26)
            ' IsEmailSend without a value is sent as DBNull.Value.
            If (IsEmailSend.HasValue = true) Then
                command.Parameters(0).Value = CType(IsEmailSend.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            ' AccountEmployeeId without a value is sent as DBNull.Value at position 2.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            command.Parameters(3).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(4).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(5).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The same open-if-needed and close-if-opened handling is used here.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The row count comes from command 26 and is returned unchanged.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 27 with the same IsEmailSend layout; this method and its neighbours have
        ''' identical signatures, so the compiler cannot catch a call to the wrong one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendInSpecificEmployeeApprovalProject(ByVal IsEmailSend As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 27 is used here.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(27)
            ' A missing IsEmailSend becomes NULL, a state separate from True and False.
            If (IsEmailSend.HasValue = true) Then
                command.Parameters(0).Value = CType(IsEmailSend.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            ' Position 2 takes the employee id or NULL.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            command.Parameters(3).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(4).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(5).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The connection is handled the same way as in the other methods.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns rows affected by command 27.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 28 with the same six-value IsEmailSend order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendInSpecificExternalUserApprovalProject(ByVal IsEmailSend As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 28 is used; its parameters follow the order of slots 25 to 27.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(28)
            ' IsEmailSend maps to DBNull.Value when it has no value.
            If (IsEmailSend.HasValue = true) Then
                command.Parameters(0).Value = CType(IsEmailSend.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            ' AccountEmployeeId maps to DBNull.Value when it has no value.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            command.Parameters(3).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(4).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(5).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The state is captured before opening, as in the methods above.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The row count from command 28 is the result.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 29, the last of the IsEmailSend slots, with the same argument order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsEmailSendInTeamLeadApprovalProject(ByVal IsEmailSend As Global.System.Nullable(Of Boolean), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 29 is used here.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(29)
            ' When IsEmailSend has no value, position 0 receives SQL NULL.
            If (IsEmailSend.HasValue = true) Then
                command.Parameters(0).Value = CType(IsEmailSend.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            ' When AccountEmployeeId has no value, position 2 receives SQL NULL.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(2).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            command.Parameters(3).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(4).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(5).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The usual connection handling applies, so a caller-owned open connection stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows command 29 changed.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends four separate Boolean flags, Rejected, IsRejected, InApproval and Submitted,
        ''' together with ModifiedOn, the nullable AccountEmployeeId, the period Guid, the date
        ''' range and TimeEntryAccountEmployeeId, to command 30, which makes ten parameters. The
        ''' four Booleans sit next to each other in both the signature and the parameter list, so a
        ''' swapped argument compiles and writes the wrong flag; keep their order the same in both
        ''' places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateRejectedInEmployeeManagerApprovalProject(ByVal Rejected As Boolean, ByVal IsRejected As Boolean, ByVal InApproval As Boolean, ByVal Submitted As Boolean, ByVal ModifiedOn As Date, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            ' Slot 30 is used here and has the longest parameter list in this file, positions 0 to
            ' 9.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(30)
            ' Positions 0 to 3 take the four flags in the order of the arguments, with nothing
            ' here checking whether their combination is consistent.
            command.Parameters(0).Value = CType(Rejected,Boolean)
            command.Parameters(1).Value = CType(IsRejected,Boolean)
            command.Parameters(2).Value = CType(InApproval,Boolean)
            command.Parameters(3).Value = CType(Submitted,Boolean)
            command.Parameters(4).Value = CType(ModifiedOn,Date)
            ' AccountEmployeeId sits at position 5 here, after the four flags and ModifiedOn, and
            ' it becomes SQL NULL when it has no value.
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(5).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            command.Parameters(6).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(7).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(8).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(9).Value = CType(TimeEntryAccountEmployeeId,Integer)
            ' The connection handling is the same as in the other methods in this file.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows command 30 changed, and any database error passes out
                ' to the caller after the connection is restored.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
