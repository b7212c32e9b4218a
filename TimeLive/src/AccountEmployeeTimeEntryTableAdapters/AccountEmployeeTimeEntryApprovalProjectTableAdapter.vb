' Builds the fixed set of SQL commands this table adapter runs against the
' AccountEmployeeTimeEntryApprovalProject table, all in one pass: plain reads by period, project,
' id or a single state bit, two shapes of delete, and updates that approve or reject, set
' InApproval, mark IsEmailSend, or reset a row's submission state. Every command goes into a
' zero-based array and is bound to the adapter's one connection, so a command can be used only
' after InitCommandCollection has filled its slot. The scoped updates form four groups of five,
' one statement per SystemApproverTypeId in the order 5, 2, 3, 4, 1. Each of them picks its
' projects through a subquery over the pending-approval view and the employee's time entries. No
' parameter gets a value here; whoever runs a command must set every parameter first.
Namespace AccountEmployeeTimeEntryTableAdapters
    
    Partial Public Class AccountEmployeeTimeEntryApprovalProjectTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Builds the 35 statements this adapter runs outside its main select, stored by position 0
        ''' to 34. Nothing here names them, so the index is each statement's only identity:
        ''' inserting or moving an entry changes which SQL sits at every later index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the array bound is the upper index, so (34) gives 35 slots, 0
            ' through 34. A 36th command needs the bound raised to 35, or its assignment throws
            ' IndexOutOfRangeException.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(34) {}
            ' A new SqlCommand starts with no connection, no text and an empty parameter list.
            ' Every slot is filled in the same order: create it, attach the connection, set the
            ' text and type, then add parameters. An array slot holds Nothing until its New
            ' SqlCommand() line has run.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Each command keeps the connection object it is given here. All 35 share the one
            ' Me.Connection, so they run against the same database and take part in whatever
            ' transaction is set on that connection's commands.
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads every row and column of the table with no filter, IsEmailSend included. This
            ' is the widest column list here, so the narrower selects below fill only part of a
            ' row shaped like this one. The ChrW(13) & ChrW(10) pairs are CR LF line breaks, which
            ' SQL Server reads as whitespace.
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntr"& _ 
                "yPeriodId, AccountProjectId, Approved, ApprovedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedByEmpl"& _ 
                "oyeeId, CreatedOn, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rej"& _ 
                "ected, Submitted, TimeEntryAccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FRO"& _ 
                "M         AccountEmployeeTimeEntryApprovalProject"
            ' CommandType.Text makes SqlClient send CommandText as SQL instead of treating it as a
            ' stored procedure name. The command has no parameters, so each run returns the whole
            ' table, and its cost grows with the number of approval rows stored.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Command 1 gets its own SqlCommand object with its own parameter list. A value set on
            ' one index never reaches another index, even where both declare a parameter with the
            ' same name, so each command's parameters have to be set separately.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            ' Assigning Connection does not open the connection. Whether it is open when the
            ' command runs depends on the code that executes the command, not on this setup.
            Me._commandCollection(1).Connection = Me.Connection
            ' Deletes the approval rows of one period whose id no time entry refers to. The Is Not
            ' NULL inside the subquery is needed: with NOT IN, a single NULL in the list makes the
            ' test unknown for every row, and nothing would be deleted. The subquery looks at time
            ' entries of all periods, so a row survives if any time entry anywhere still refers to
            ' its id.
            Me._commandCollection(1).CommandText = "Delete From AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId And AccountEmployeeTimeEntryApprovalProjectId Not In (Selec"& _ 
                "t AccountEmployeeTimeEntryApprovalProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From AccountEmployeeTimeEntry Wher"& _ 
                "e AccountEmployeeTimeEntryApprovalProjectId Is Not NULL)"
            ' The statement is Text with a parameter, so SqlClient sends the Guid as a typed
            ' parameter value next to the SQL rather than pasting it into the string. The SQL text
            ' therefore stays the same on every call, whatever period is passed.
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' A DBNull period id makes "AccountEmployeeTimeEntryPeriodId = NULL" unknown for every
            ' row, so the delete removes nothing and raises no error.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 2 is the narrower of the two delete shapes: one project inside one period,
            ' with no other condition on the rows it removes.
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Removes every approval row for one period and project pair, however many there are.
            ' Unlike command 1, it does not check whether time entries still refer to those rows.
            Me._commandCollection(2).CommandText = "DELETE FROM AccountEmployeeTimeEntryApprovalProject WHERE "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccountEmployeeTimeEntryPeriodId = @Accoun"& _ 
                "tEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId = @AccountProjectId"
            ' If no row has the pair, the delete affects zero rows and raises no error. The only
            ' sign of this is an affected-row count of 0 from the execution.
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' SqlClient binds Text parameters by name, so the order in which
            ' @AccountEmployeeTimeEntryPeriodId and @AccountProjectId are added need not match
            ' their order in the SQL. Only the names have to match the SQL text exactly.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @AccountProjectId is Int while the period id is UniqueIdentifier; each value must
            ' match its declared type when the command runs.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 3 is built exactly like index 1. Because the SQL and its parameter match,
            ' either index performs the same delete. Both slots stay occupied, so indexes 4 and up
            ' keep their positions.
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Same statement and parameter as command 1, stored again at index 3.
            Me._commandCollection(3).CommandText = "Delete From AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId And AccountEmployeeTimeEntryApprovalProjectId Not In (Selec"& _ 
                "t AccountEmployeeTimeEntryApprovalProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From AccountEmployeeTimeEntry Wher"& _ 
                "e AccountEmployeeTimeEntryApprovalProjectId Is Not NULL)"
            ' Running this delete twice for the same period deletes zero rows the second time,
            ' unless some row lost its last time-entry reference in between. The first run has
            ' already removed every unreferenced row of that period.
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' The declared name must stay @AccountEmployeeTimeEntryPeriodId to match the SQL text.
            ' The source column name beside it is read only when the value is pulled from a
            ' DataRow, never for a value set directly.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 4 fetches ids only, none of the state columns, so it answers whether
            ' approval rows exist for a period and project pair and which ids they carry.
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Looks up the approval row id for a period and project pair. An empty result means no
            ' row exists for the pair yet. If several rows share the pair, every id comes back, in
            ' no guaranteed order because there is no ORDER BY.
            Me._commandCollection(4).CommandText = "Select AccountEmployeeTimeEntryApprovalProjectId From AccountEmployeeTimeEntryApp"& _ 
                "rovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"& _ 
                " And AccountProjectId = @AccountProjectId"
            ' No TOP or DISTINCT limits the result, so the row count equals the number of approval
            ' rows stored for the pair: 0 when none exists, 2 when the pair was inserted twice.
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' The period is compared with =, so a DBNull period never finds rows whose period
            ' column is NULL. It returns an empty result instead, the same outcome as a period id
            ' with no rows.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Both filters apply together. A row with the right period but another project is not
            ' returned: asking for project 7 never yields the row for project 8 in the same
            ' period.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 5 reads one column only, so each matching row yields a single bit and none
            ' of the other state columns.
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Returns the Approved flag of one approval row. An unknown id yields no row at all
            ' rather than False, and a NULL column comes back as DBNull, so callers must handle
            ' three outcomes.
            Me._commandCollection(5).CommandText = "SELECT     Approved"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         AccountEmployeeTimeEntryApproval"& _ 
                "Project"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeTimeEntryApprovalProjectId = @AccountEmployee"& _ 
                "TimeEntryApprovalProjectId)"
            ' SqlClient returns a non-NULL bit column as a .NET Boolean, so a stored 1 reads as
            ' True and 0 as False; only the NULL case comes back as DBNull.
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            ' The id is the only filter, so the Approved value comes back whatever the row's
            ' period, project or other state bits are.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryApprovalProjectId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryApprovalProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Commands 6, 10, 11 and 12 share one shape, a period filter plus one state bit equal
            ' to 1. They differ only in which bit they test, so a change to the column list has to
            ' be made in all four to keep their rows alike.
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Rows of a period whose Approved bit is 1. Rows with NULL and rows with 0 are both
            ' left out. IsEmailSend is not in the column list, so rows loaded through this command
            ' carry no IsEmailSend value from the database.
            Me._commandCollection(6).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId FROM AccountEmployeeTimeEntryApprovalProject WHERE ("& _ 
                "AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId) AND (Appro"& _ 
                "ved = 1)"
            ' Each state select tests only its own bit, so one row can match several of them. A
            ' row with Submitted = 1 and Approved = 1 comes back from both command 6 and command
            ' 12.
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            ' Only the period is a parameter. The bit value 1 is fixed in the SQL, so this command
            ' cannot list the rows whose Approved is 0.
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 7 returns the same columns in the same order as command 0, so rows loaded
            ' through either have the same layout.
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Loads one approval row by its id with the full column list, IsEmailSend included. An
            ' unknown id gives an empty result.
            Me._commandCollection(7).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId, IsEmailSend FROM AccountEmployeeTimeEntryApprovalP"& _ 
                "roject WHERE (AccountEmployeeTimeEntryApprovalProjectId = @AccountEmployeeTimeEn"& _ 
                "tryApprovalProjectId)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            ' The id is compared with =, so DBNull returns no rows at all rather than rows whose
            ' id is NULL.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryApprovalProjectId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryApprovalProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 8 returns what command 0 returns for one period, minus the last column.
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Every approval row of one period, with no state filter. IsEmailSend is not selected.
            Me._commandCollection(8).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId FROM AccountEmployeeTimeEntryApprovalProject WHERE ("& _ 
                "AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            ' The period id is the only filter, so rows of other periods never appear, even when
            ' they belong to the same employee or project.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 9 uses Current as the source version for both filters, like the other
            ' selects. Only the deletes and the key filters of the updates read their values from
            ' Original.
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Same filter as command 4, but returns whole rows including IsEmailSend, so it also
            ' shows whether several rows share the period and project pair.
            Me._commandCollection(9).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId, IsEmailSend FROM AccountEmployeeTimeEntryApprovalP"& _ 
                "roject WHERE (AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriod"& _ 
                "Id) AND (AccountProjectId = @AccountProjectId)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            ' The period and project must both match. A pair with no row gives an empty result,
            ' which a caller can tell apart from a row whose state bits are all 0.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 10 lists rows in approval for one period. The InApproval bit it reads is
            ' written by commands 18 to 23 and 30 to 34.
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Rows of a period whose InApproval bit is 1. NULL and 0 are both excluded.
            ' IsEmailSend is not selected.
            Me._commandCollection(10).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId FROM AccountEmployeeTimeEntryApprovalProject WHERE ("& _ 
                "AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId) AND (InApp"& _ 
                "roval = 1)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 11 lists rejected rows for one period. The Rejected bit it reads is written
            ' by commands 13 to 17 and 30 to 34.
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Filters on Rejected, not on the separate IsRejected column. Commands 30 to 34 write
            ' both columns from separate parameters, so the two can differ.
            Me._commandCollection(11).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId FROM AccountEmployeeTimeEntryApprovalProject WHERE ("& _ 
                "AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId) AND (Rejec"& _ 
                "ted = 1)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Command 12 reads the Submitted bit. Among these commands, only 30 to 34 write
            ' Submitted, so nothing else here changes what command 12 returns.
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Rows of a period whose Submitted bit is 1. NULL counts as not submitted. IsEmailSend
            ' is not selected.
            Me._commandCollection(12).CommandText = "SELECT AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodI"& _ 
                "d, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, Created"& _ 
                "On, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted"& _ 
                ", TimeEntryAccountEmployeeId FROM AccountEmployeeTimeEntryApprovalProject WHERE ("& _ 
                "AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId) AND (Submit"& _ 
                "ted = 1)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Commands 13 to 17 form the first role-scoped group, one statement per
            ' SystemApproverTypeId in the order 5, 2, 3, 4, 1. The same order repeats in the
            ' groups starting at 19, 25 and 30, so a type's index is the group's first index plus
            ' its place in that order. For example, type 4 in the group starting at 30 sits at 30
            ' + 3 = 33, and type 1 in the group starting at 19 at 19 + 4 = 23.
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            ' The subquery joins AccountEmployeeTimeEntry to AccountProjectTask with an inner
            ' join. A time entry whose AccountProjectTaskId matches no task row, NULL included,
            ' cannot make its project qualify, however well it meets the date and employee tests.
            Me._commandCollection(13).Connection = Me.Connection
            ' Sets Approved and Rejected on the period's rows whose project the subquery returns.
            ' A project qualifies only when all of these hold: the caller is the EmployeeManagerId
            ' on the view row, SystemApproverTypeId = 5, a time entry of
            ' @TimeEntryAccountEmployeeId falls in the date range, the view row is pending
            ' (Submitted = 1, Approved = 0, Rejected NULL or 0), and the view row's
            ' ApprovalPathSequence equals MaxApprovalPathSequence. When any of these fails, the
            ' update touches zero rows without an error.
            Me._commandCollection(13).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Approved = @Approved, Rejected = @Rejected, Modi"& _ 
                "fiedOn = @ModifiedOn,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmplo"& _ 
                "yeeId = @AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (SELECT dbo.AccountEmployeeTimeEntry.Account"& _ 
                "ProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimesheetSummaryPendingForApproval INNER JOIN  dbo.AccountEmpl"& _ 
                "oyeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId = db"& _ 
                "o.AccountEmployeeTimeEntry.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountProjectId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.Acco"& _ 
                "untEmployeeTimeEntry.AccountProjectTaskId = dbo.AccountProjectTask.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAccountApproverType ON  dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  ("& _ 
                "dbo.vueTimesheetSummaryPendingForApproval.EmployeeManagerId = @AccountEmployeeId"& _ 
                ") and (SystemApproverTypeId = 5) and (TimeEntryDate >= @TimeEntryStartDate and Ti"& _ 
                "meEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountE"& _ 
                "mployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vueTimesh"& _ 
                "eetSummaryPendingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Rejected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0) "& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = vueAccountAppr"& _ 
                "overType.MaxApprovalPathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountPro"& _ 
                "jectId)"
            ' The view is joined to AccountEmployeeTimeEntry on employee, project and period
            ' together, so only projects with a matching time entry of their own can be approved.
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            ' @Approved and @Rejected are written exactly as passed. Neither is derived from the
            ' other, so the caller decides the combination stored.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Rejected is written even when @Approved is True. Passing True for both stores 1 in
            ' both columns, and command 6 and command 11 then both return the row.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SqlDbType.DateTime cannot hold values earlier than the SQL Server datetime minimum.
            ' DateTime.MinValue passed as @ModifiedOn fails with an overflow when the command
            ' runs.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' One parameter fills ApprovedByEmployeeId and ModifiedByEmployeeId and also serves as
            ' the role filter, so the id recorded as approver is always the one whose role was
            ' checked. Its source column ApprovedByEmployeeId only matters when values are pulled
            ' from a DataRow.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DataRowVersion.Original applies only when the value is read from a DataRow. A value
            ' set directly on the parameter is sent as is.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The date bounds have no source column, so they never come from a DataRow and must be
            ' set by the caller each time.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The end bound is inclusive (<=). If TimeEntryDate values carry a time of day and the
            ' end bound is midnight, entries later on that last day fall outside the range. A
            ' start bound later than the end bound matches nothing, and the update changes zero
            ' rows.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The subquery has no test on @AccountEmployeeTimeEntryPeriodId. The period limits
            ' only which approval rows are written; which pending view rows count is decided by
            ' the date range, whatever period those view rows belong to.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 14 writes the same columns as command 13. Only the view column the caller's
            ' id must match changes, so one @AccountEmployeeId value can satisfy one of commands
            ' 13 to 17 and fail the rest.
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            ' Apart from the role column and the number 2, the statement follows command 13's
            ' pattern. A change to the pending test or to the ApprovalPathSequence test has to be
            ' repeated in all five statements of the group to keep them consistent.
            Me._commandCollection(14).Connection = Me.Connection
            ' Same as command 13 except for the role filter: the caller must be the
            ' ProjectManagerEmployeeId, with SystemApproverTypeId = 2. ProjectManagerEmployeeId
            ' has no table prefix, so it must exist in only one joined source.
            Me._commandCollection(14).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Approved = @Approved, Rejected = @Rejected, Modi"& _ 
                "fiedOn = @ModifiedOn,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmplo"& _ 
                "yeeId = @AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (SELECT dbo.AccountEmployeeTimeEntry.Account"& _ 
                "ProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimesheetSummaryPendingForApproval INNER JOIN  dbo.AccountEmpl"& _ 
                "oyeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId = db"& _ 
                "o.AccountEmployeeTimeEntry.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountProjectId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.Acco"& _ 
                "untEmployeeTimeEntry.AccountProjectTaskId = dbo.AccountProjectTask.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAccountApproverType ON  dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  ("& _ 
                "ProjectManagerEmployeeId = @AccountEmployeeId"& _ 
                ") and (SystemApproverTypeId = 2) and (TimeEntryDate >= @TimeEntryStartDate and Ti"& _ 
                "meEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountE"& _ 
                "mployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vueTimesh"& _ 
                "eetSummaryPendingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Rejected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0) "& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = vueAccountAppr"& _ 
                "overType.MaxApprovalPathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountPro"& _ 
                "jectId)"
            ' GROUP BY in the subquery only folds duplicate project ids into one. IN gives the
            ' same result either way, so the update reaches the same rows whether a project has
            ' one qualifying time entry or fifty.
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            ' Approve and reject share this statement. Whether a row ends up approved or rejected
            ' depends only on the @Approved and @Rejected values passed.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Passing False for both bits writes 0 to both columns, while the caller's id and
            ' ModifiedOn are still stamped on the row.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SQL Server datetime keeps time to about a three-hundredth of a second, so the stored
            ' ModifiedOn is rounded. A value ending in .345 seconds is stored as .347.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @AccountEmployeeId appears three times in the SQL but is declared once. SqlClient
            ' sends one value, and each reference in the statement reads that same value.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The period id limits the outer UPDATE. An approval row of another period is never
            ' touched, even if the same project qualifies in the subquery.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TimeEntryDate >= @TimeEntryStartDate is inclusive, so an entry stamped exactly at
            ' the start bound counts.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' A DBNull bound makes every date comparison unknown, so no project qualifies and zero
            ' rows change, without an error.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' This employee id decides whose time entries and view rows count. The statement never
            ' writes it to a column.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 15's role column, AccountEmployeeId, also exists in
            ' AccountEmployeeTimeEntry, as the join condition shows, so the view prefix keeps the
            ' name unambiguous within this statement.
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            ' Approved = 0 is not true for NULL, so a view row whose Approved is NULL does not
            ' count as pending. A NULL Rejected does count, because the statement tests Rejected
            ' IS NULL explicitly.
            Me._commandCollection(15).Connection = Me.Connection
            ' Same as command 13 except for the role filter: the view's AccountEmployeeId must
            ' equal the caller, with SystemApproverTypeId = 3. This column is separate from the
            ' view's TimeEntryAccountEmployeeId, which is matched against
            ' @TimeEntryAccountEmployeeId.
            Me._commandCollection(15).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Approved = @Approved, Rejected = @Rejected, Modi"& _ 
                "fiedOn = @ModifiedOn,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmplo"& _ 
                "yeeId = @AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (SELECT dbo.AccountEmployeeTimeEntry.Account"& _ 
                "ProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimesheetSummaryPendingForApproval INNER JOIN  dbo.AccountEmpl"& _ 
                "oyeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId = db"& _ 
                "o.AccountEmployeeTimeEntry.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountProjectId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.Acco"& _ 
                "untEmployeeTimeEntry.AccountProjectTaskId = dbo.AccountProjectTask.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAccountApproverType ON  dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  ("& _ 
                "dbo.vueTimesheetSummaryPendingForApproval.AccountEmployeeId = @AccountEmployeeId"& _ 
                ") and (SystemApproverTypeId = 3) and (TimeEntryDate >= @TimeEntryStartDate and Ti"& _ 
                "meEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountE"& _ 
                "mployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vueTimesh"& _ 
                "eetSummaryPendingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Rejected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0) "& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = vueAccountAppr"& _ 
                "overType.MaxApprovalPathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountPro"& _ 
                "jectId)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            ' Each parameter's Value starts as Nothing. SqlClient treats a parameter left at
            ' Nothing as not supplied and the server rejects the statement; DBNull.Value is what
            ' sends SQL NULL.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The 0, 0 after the direction are precision and scale, which only affect decimal
            ' types. The False that follows is SourceColumnNullMapping, and Nothing is the
            ' starting Value.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Every approval row that has this period and a qualifying project is written, so if a
            ' pair has two rows, as command 4 can reveal, both get the same values.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The join ties the view's TimeEntryAccountEmployeeId to the time entry's
            ' AccountEmployeeId, and the filter compares TimeEntryAccountEmployeeId with this
            ' value, so both must equal it for a project to count.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 16 compares an external user id with a parameter named and typed as an
            ' employee id. The SQL only tests equality; it does not check which kind of id was
            ' passed.
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            ' Submitted = 1 is not true for NULL, so a view row with NULL Submitted never counts
            ' as pending in any of the scoped updates.
            Me._commandCollection(16).Connection = Me.Connection
            ' Same as command 13 except for the role filter: the view's AccountExternalUserId must
            ' equal @AccountEmployeeId, with SystemApproverTypeId = 4. The value is still typed
            ' Int and is also written to ApprovedByEmployeeId and ModifiedByEmployeeId.
            Me._commandCollection(16).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Approved = @Approved, Rejected = @Rejected, Modi"& _ 
                "fiedOn = @ModifiedOn,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmplo"& _ 
                "yeeId = @AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (SELECT dbo.AccountEmployeeTimeEntry.Account"& _ 
                "ProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimesheetSummaryPendingForApproval INNER JOIN  dbo.AccountEmpl"& _ 
                "oyeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId = db"& _ 
                "o.AccountEmployeeTimeEntry.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountProjectId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.Acco"& _ 
                "untEmployeeTimeEntry.AccountProjectTaskId = dbo.AccountProjectTask.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAccountApproverType ON  dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  ("& _ 
                "dbo.vueTimesheetSummaryPendingForApproval.AccountExternalUserId = @AccountEmploy"& _ 
                "eeId) and (SystemApproverTypeId = 4) and (TimeEntryDate >= @TimeEntryStartDate an"& _ 
                "d TimeEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccoun"& _ 
                "tEmployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vu"& _ 
                "eTimesheetSummaryPendingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.Rejected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected"& _ 
                " = 0) )"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = vueAccountAppr"& _ 
                "overType.MaxApprovalPathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountPro"& _ 
                "jectId)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            ' A Bit parameter sends True as 1 and False as 0. DBNull.Value writes NULL into
            ' Approved, and command 6 then skips the row, because NULL is not 1.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' A NULL written to Rejected still counts as not rejected in the pending test, which
            ' accepts Rejected IS NULL, so the row can be picked again by a later scoped update.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SQL datetime stores no offset, and SqlClient stores the clock value it is given. A
            ' UTC value and a local value of the same instant are therefore saved as two different
            ' times.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 17 is the SystemApproverTypeId = 1 variant and, by the group order 5, 2, 3,
            ' 4, 1, the last statement of its group.
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            ' Same as command 13 except for the role filter: LeaderEmployeeId, without a table
            ' prefix, must equal the caller, with SystemApproverTypeId = 1.
            Me._commandCollection(17).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Approved = @Approved, Rejected = @Rejected, Modi"& _ 
                "fiedOn = @ModifiedOn,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmplo"& _ 
                "yeeId = @AccountEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmplo"& _ 
                "yeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (SELECT dbo.AccountEmployeeTimeEntry.Account"& _ 
                "ProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimesheetSummaryPendingForApproval INNER JOIN  dbo.AccountEmpl"& _ 
                "oyeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId = db"& _ 
                "o.AccountEmployeeTimeEntry.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountProjectId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval.AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.Acco"& _ 
                "untEmployeeTimeEntry.AccountProjectTaskId = dbo.AccountProjectTask.AccountProject"& _ 
                "TaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAccountApproverType ON  dbo.vueTimesheetSummaryPendingForApprova"& _ 
                "l.AccountApprovalTypeId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  ("& _ 
                "LeaderEmployeeId = @AccountEmployeeId"& _ 
                ") and (SystemApproverTypeId = 1) and (TimeEntryDate >= @TimeEntryStartDate and Ti"& _ 
                "meEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountE"& _ 
                "mployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vueTimesh"& _ 
                "eetSummaryPendingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Rejected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0) "& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And vueTimesheetSummaryPendingForApproval.ApprovalPathSequence = vueAccountAppr"& _ 
                "overType.MaxApprovalPathSequence "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountPro"& _ 
                "jectId)"
            ' The pending state is read from the view, never from the approval table being
            ' updated. The WHERE clause does not look at the stored Approved value of the rows it
            ' overwrites.
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Approved", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Approved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 18 takes four parameters and no date range or employee filter, so it can run
            ' without any time entry or role data.
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            ' Unlike the role-scoped updates, this one changes every approval row of the period,
            ' whatever the project, and checks no role or pending state. It writes
            ' ApprovedByEmployeeId but leaves ModifiedByEmployeeId as it was.
            Me._commandCollection(18).CommandText = "UPDATE    AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          "& _ 
                "    ApprovedByEmployeeId = @ApprovedByEmployeeId, InApproval = @InApproval, ModifiedO"& _ 
                "n = @ModifiedOn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     AccountEmployeeTimeEntryPeriodId = @AccontEmployeeTimeEntryPeri"& _ 
                "odId"
            ' The period id parameter is spelled @AccontEmployeeTimeEntryPeriodId in both the SQL
            ' text and the declaration below. SqlClient binds parameters by name, so both
            ' spellings must stay identical; changing only one leaves the SQL variable undeclared,
            ' and execution fails.
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            ' The id written to ApprovedByEmployeeId comes only from this parameter. The statement
            ' does not compare it with any role column.
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovedByEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Passing False clears InApproval on every row of the period; passing True sets it on
            ' every row, whatever each row's project.
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Every row of the period receives the same ModifiedOn value, so after this runs they
            ' share one timestamp.
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccontEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Commands 19 to 23 write InApproval rather than Approved or Rejected, and they take
            ' the project ids from the view rather than from the time entry table.
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            ' The time entries join the view on employee and period only, not on project, so
            ' nothing ties a qualifying project to a time entry of that same project. With entries
            ' only on project 7 and view rows pending for projects 7 and 9, both projects qualify
            ' if both view rows meet the other tests.
            Me._commandCollection(19).Connection = Me.Connection
            ' Sets InApproval on the period's rows for projects the manager (EmployeeManagerId,
            ' SystemApproverTypeId = 5) has pending in the date range. Unlike command 13,
            ' vueAccountApproverType is not joined, so view rows at any ApprovalPathSequence
            ' qualify.
            Me._commandCollection(19).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set InApproval = @InApproval, ApprovedByEmployeeId ="& _ 
                " @AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ModifiedOn = @ModifiedOn, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (Select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask "& _ 
                "RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectT"& _ 
                "askId = dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmpl"& _ 
                "oyeeTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPending"& _ 
                "ForApproval.EmployeeManagerId = @AccountEmployeeId) and (SystemApproverTypeId = 5"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate"& _ 
                " and TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Approv"& _ 
                "ed = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo.vueTime"& _ 
                "sheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPendingF"& _ 
                "orApproval.AccountProjectId)"
            ' AccountProjectTask is on the outer side of a right join, so time entries with no
            ' matching task still take part, unlike commands 13 to 17, where the inner join drops
            ' them.
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            ' The bit is written as passed, so the same command can clear InApproval as well as
            ' set it.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @AccountEmployeeId fills ApprovedByEmployeeId and ModifiedByEmployeeId and also
            ' serves as the role filter, as in commands 13 to 17.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The value is written as passed, so DBNull here writes NULL into ModifiedOn on every
            ' row the statement reaches.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Rows of the period whose project is not in the subquery result keep their InApproval
            ' value.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' With start equal to end, only entries whose TimeEntryDate equals that exact value
            ' count. If dates carry a time of day, a one-day range needs an end bound at the end
            ' of that day.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 20 is the project manager variant of 19. It runs the same outer-joined
            ' subquery, so the same rule applies: a qualifying project need not have a time entry
            ' of its own.
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            ' Same as command 19 except for the role filter: ProjectManagerEmployeeId, without a
            ' table prefix, with SystemApproverTypeId = 2.
            Me._commandCollection(20).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set InApproval = @InApproval, ApprovedByEmployeeId ="& _ 
                " @AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ModifiedOn = @ModifiedOn, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (Select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask "& _ 
                "RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectT"& _ 
                "askId = dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmpl"& _ 
                "oyeeTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (ProjectManagerEmployeeId = @Accoun"& _ 
                "tEmployeeId) and (SystemApproverTypeId = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate"& _ 
                " and TimeEntryDate <= @TimeEntryEndDate and TimeEntryAccountEmployeeId = @TimeEntryAcco"& _ 
                "untEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingF"& _ 
                "orApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejecte"& _ 
                "d IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTime"& _ 
                "sheetSummaryPendingForApproval.AccountProjectId)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The statement changes rows only when this id equals ProjectManagerEmployeeId on a
            ' qualifying source row. Any other Int value simply leads to zero changes.
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 21's role test and employee test read two different view columns,
            ' AccountEmployeeId and TimeEntryAccountEmployeeId. An approver acting on their own
            ' time passes only when both columns hold that same id.
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            ' Same as command 19 except for the role filter: the view's AccountEmployeeId, with
            ' SystemApproverTypeId = 3.
            Me._commandCollection(21).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set InApproval = @InApproval, ApprovedByEmployeeId ="& _ 
                " @AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ModifiedOn = @ModifiedOn, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (Select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask "& _ 
                "RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectT"& _ 
                "askId = dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmpl"& _ 
                "oyeeTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPending"& _ 
                "ForApproval.AccountEmployeeId = @AccountEmployeeId) and (SystemApproverTypeId = 3"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate"& _ 
                " and TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Approv"& _ 
                "ed = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo.vueTime"& _ 
                "sheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPendingF"& _ 
                "orApproval.AccountProjectId)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 22 is the external user variant of 19. Its role column carries the view
            ' prefix, as in commands 16, 28 and 33.
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            ' Same as command 19 except for the role filter: the view's AccountExternalUserId,
            ' with SystemApproverTypeId = 4.
            Me._commandCollection(22).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set InApproval = @InApproval, ApprovedByEmployeeId ="& _ 
                " @AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ModifiedOn = @ModifiedOn, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (Select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask "& _ 
                "RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectT"& _ 
                "askId = dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmpl"& _ 
                "oyeeTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPending"& _ 
                "ForApproval.AccountExternalUserId = @AccountEmployeeId) and (SystemApproverTypeId"& _ 
                " = 4)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDa"& _ 
                "te and TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPen"& _ 
                "dingForApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Ap"& _ 
                "proved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo.vueT"& _ 
                "imesheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPend"& _ 
                "ingForApproval.AccountProjectId)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 23 closes the InApproval group. The next index, 24, starts the IsEmailSend
            ' writes.
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            ' Same as command 19 except for the role filter: LeaderEmployeeId, without a table
            ' prefix, with SystemApproverTypeId = 1.
            Me._commandCollection(23).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set InApproval = @InApproval, ApprovedByEmployeeId ="& _ 
                " @AccountEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ModifiedOn = @ModifiedOn, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (Select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask "& _ 
                "RIGHT OUTER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectT"& _ 
                "askId = dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetS"& _ 
                "ummaryPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmpl"& _ 
                "oyeeTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (LeaderEmployeeId = @AccountEmploye"& _ 
                "eId) and (SystemApproverTypeId = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate and Ti"& _ 
                "meEntryDate <= @TimeEntryEndDate and TimeEntryAccountEmployeeId = @TimeEntryAccountE"& _ 
                "mployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingFo"& _ 
                "rApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Reject"& _ 
                "ed IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueT"& _ 
                "imesheetSummaryPendingForApproval.AccountProjectId)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 24 is the single-row form of the IsEmailSend write; commands 25 to 29 set
            ' the same column for groups of projects instead.
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            ' Sets the e-mail flag of one approval row by id. An unknown id updates zero rows
            ' without an error. ModifiedOn and ModifiedByEmployeeId are not touched.
            Me._commandCollection(24).CommandText = "UPDATE    AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                  IsEmailSend = @Is"& _ 
                "EmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (AccountEmployeeTimeEntryApprovalProjectId = @AccountEmployeeT"& _ 
                "imeEntryApprovalProjectId)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            ' True and False are both written as given, so the same command also clears the flag.
            ' DBNull.Value stores NULL.
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The id comes from the Original row version when it is read from a DataRow, so a
            ' changed key on the row still targets the row as it was loaded.
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryApprovalProjectId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryApprovalProjectId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The subquery still needs the view row to show Submitted = 1, Approved = 0 and no
            ' rejection. The flag can be set here only for projects the view still reports as
            ' pending when the command runs.
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            ' Writes only IsEmailSend, selecting projects the same way as command 19 (manager,
            ' SystemApproverTypeId = 5, any approval path step, join without project). Audit
            ' columns stay as they were, so marking the flag leaves no ModifiedOn trace.
            Me._commandCollection(25).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set IsEmailSend = @IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmp"& _ 
                "loyeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (Se"& _ 
                "lect "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUT"& _ 
                "ER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = "& _ 
                "dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vu"& _ 
                "eTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmploye"& _ 
                "eTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingForApp"& _ 
                "roval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPendingForApprov"& _ 
                "al.EmployeeManagerId = @AccountEmployeeId) and (SystemApproverTypeId = 5)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntr"& _ 
                "yDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and TimeEntry"& _ 
                "AccountEmployeeId = @TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Approved = 0"& _ 
                ") "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo.vueTimes"& _ 
                "heetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPending"& _ 
                "ForApproval.AccountProjectId)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            ' @IsEmailSend is the only value this statement writes. Every other parameter only
            ' filters.
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Here @AccountEmployeeId has no source column and serves only as a filter. Unlike
            ' commands 13 to 23, it is never written to a column.
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 26 has command 20's filters and writes the e-mail flag instead of
            ' InApproval.
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            ' Same as command 25 except for the role filter: ProjectManagerEmployeeId, without a
            ' table prefix, with SystemApproverTypeId = 2.
            Me._commandCollection(26).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set IsEmailSend = @IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmp"& _ 
                "loyeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (Se"& _ 
                "lect "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUT"& _ 
                "ER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = "& _ 
                "dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vu"& _ 
                "eTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmploye"& _ 
                "eTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingForApp"& _ 
                "roval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (ProjectManagerEmployeeId = @AccountEm"& _ 
                "ployeeId) and (SystemApproverTypeId = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate an"& _ 
                "d TimeEntryDate <= @TimeEntryEndDate and TimeEntryAccountEmployeeId = @TimeEntryA"& _ 
                "ccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS "& _ 
                "NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTime"& _ 
                "sheetSummaryPendingForApproval.AccountProjectId)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' This parameter has no source column and its source version is Original, so its value
            ' always comes from the caller, never from a DataRow.
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 27 pairs with 21 in the same way: the same filters, with the e-mail flag
            ' written instead of InApproval.
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            ' Same as command 25 except for the role filter: the view's AccountEmployeeId, with
            ' SystemApproverTypeId = 3.
            Me._commandCollection(27).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set IsEmailSend = @IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmp"& _ 
                "loyeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (Se"& _ 
                "lect "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUT"& _ 
                "ER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = "& _ 
                "dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vu"& _ 
                "eTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmploye"& _ 
                "eTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingForApp"& _ 
                "roval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPendingForApprov"& _ 
                "al.AccountEmployeeId = @AccountEmployeeId) and (SystemApproverTypeId = 3)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntr"& _ 
                "yDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and TimeEntry"& _ 
                "AccountEmployeeId = @TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Approved = 0"& _ 
                ") "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo.vueTimes"& _ 
                "heetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryPending"& _ 
                "ForApproval.AccountProjectId)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 28, the external user variant, pairs with 22: the same filters, with the
            ' e-mail flag written.
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            ' Same as command 25 except for the role filter: the view's AccountExternalUserId,
            ' with SystemApproverTypeId = 4.
            Me._commandCollection(28).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set IsEmailSend = @IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmp"& _ 
                "loyeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (Se"& _ 
                "lect "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUT"& _ 
                "ER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = "& _ 
                "dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vu"& _ 
                "eTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmploye"& _ 
                "eTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingForApp"& _ 
                "roval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (dbo.vueTimesheetSummaryPendingForApprov"& _ 
                "al.AccountExternalUserId = @AccountEmployeeId) and (SystemApproverTypeId = 4)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (Time"& _ 
                "EntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and TimeE"& _ 
                "ntryAccountEmployeeId = @TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingF"& _ 
                "orApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Appro"& _ 
                "ved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo.vueT"& _ 
                "imesheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTimesheetSummaryP"& _ 
                "endingForApproval.AccountProjectId)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 29 pairs with 23 and closes the e-mail group; index 30 begins the group that
            ' writes rejection and submission state.
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            ' Same as command 25 except for the role filter: LeaderEmployeeId, without a table
            ' prefix, with SystemApproverTypeId = 1.
            Me._commandCollection(29).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set IsEmailSend = @IsEmailSend"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmp"& _ 
                "loyeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And AccountProjectId In (Se"& _ 
                "lect "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.AccountProjectTask RIGHT OUT"& _ 
                "ER JOIN  dbo.AccountEmployeeTimeEntry ON  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountProjectTask.AccountProjectTaskId = "& _ 
                "dbo.AccountEmployeeTimeEntry.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RIGHT OUTER JOIN dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval ON   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.AccountEmployeeTimeEntry.AccountEmployeeId = dbo.vu"& _ 
                "eTimesheetSummaryPendingForApproval.TimeEntryAccountEmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.AccountEmploye"& _ 
                "eTimeEntry.AccountEmployeeTimeEntryPeriodId = dbo.vueTimesheetSummaryPendingForApp"& _ 
                "roval.AccountEmployeeTimeEntryPeriodId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where (LeaderEmployeeId = @AccountEmployeeId"& _ 
                ") and (SystemApproverTypeId = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (TimeEntryDate >= @TimeEntryStartDate and Time"& _ 
                "EntryDate <= @TimeEntryEndDate and TimeEntryAccountEmployeeId = @TimeEntryAccount"& _ 
                "EmployeeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and (dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS "& _ 
                "NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.vueTime"& _ 
                "sheetSummaryPendingForApproval.AccountProjectId)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEmailSend", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEmailSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Commands 30 to 34 change the submission state without touching Approved, so each row
            ' they reach keeps whatever Approved value it already holds.
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            ' The inner join to vueAccountApproverType remains in this subquery, so view rows
            ' whose AccountApprovalTypeId finds no match there still drop out, even without the
            ' sequence test.
            Me._commandCollection(30).Connection = Me.Connection
            ' Writes Rejected, IsRejected, InApproval and Submitted as passed, leaving Approved
            ' untouched. It uses command 13's inner-joined subquery for the manager
            ' (EmployeeManagerId, SystemApproverTypeId = 5), but without the ApprovalPathSequence
            ' = MaxApprovalPathSequence test. A pending project can therefore be changed at any
            ' step of its path, while approval in command 13 happens only at the last step.
            Me._commandCollection(30).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Rejected = @Rejected, IsRejected = @IsRe"& _ 
                "jected, InApproval = @InApproval, Submitted = @Submitted, ModifiedOn = @Modified"& _ 
                "On,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (SELECT dbo.AccountEmployeeTimeEntry.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimeshe"& _ 
                "etSummaryPendingForApproval INNER JOIN  dbo.AccountEmployeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheet"& _ 
                "SummaryPendingForApproval.TimeEntryAccountEmployeeId = dbo.AccountEmployeeTimeEn"& _ 
                "try.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjec"& _ 
                "tId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeTimeEntry.AccountEmployeeT"& _ 
                "imeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.AccountEmployeeTimeEntry.Accoun"& _ 
                "tProjectTaskId = dbo.AccountProjectTask.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAcc"& _ 
                "ountApproverType ON  dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTy"& _ 
                "peId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  (dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval.EmployeeManagerId = @AccountEmployeeId) and (SystemApproverTy"& _ 
                "peId = 5) and (TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEnt"& _ 
                "ryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPen"& _ 
                "dingForApproval.Submitted = 1) AND (dbo.vueTimesheetSummaryPendingForApproval.App"& _ 
                "roved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.Rejected = 0) )"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountProjectId)"
            ' ApprovedByEmployeeId is set to the caller even on a rejection, so after this command
            ' it names whoever last changed the row's state, not only an approver.
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            ' For example, Rejected True, IsRejected True, InApproval False and Submitted False
            ' leave the row out of the results of commands 10 and 12 and in the results of command
            ' 11.
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' IsRejected and Rejected come from separate parameters and are stored independently.
            ' Command 11 reads only Rejected.
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DBNull here writes NULL into InApproval, which command 10 leaves out just as it
            ' leaves out 0.
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Submitted is written from the caller, so one call can also return the row to not
            ' submitted; nothing here ties it to @Rejected.
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 31 is the project manager variant of this group. As in command 14, its role
            ' column has no table prefix.
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            ' Same as command 30 except for the role filter: ProjectManagerEmployeeId, without a
            ' table prefix, with SystemApproverTypeId = 2.
            Me._commandCollection(31).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Rejected = @Rejected, IsRejected = @IsRe"& _ 
                "jected, InApproval = @InApproval, Submitted = @Submitted, ModifiedOn = @Modified"& _ 
                "On,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (SELECT dbo.AccountEmployeeTimeEntry.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimeshe"& _ 
                "etSummaryPendingForApproval INNER JOIN  dbo.AccountEmployeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheet"& _ 
                "SummaryPendingForApproval.TimeEntryAccountEmployeeId = dbo.AccountEmployeeTimeEn"& _ 
                "try.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjec"& _ 
                "tId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeTimeEntry.AccountEmployeeT"& _ 
                "imeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.AccountEmployeeTimeEntry.Accoun"& _ 
                "tProjectTaskId = dbo.AccountProjectTask.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAcc"& _ 
                "ountApproverType ON  dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTy"& _ 
                "peId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  (ProjectManagerEmp"& _ 
                "loyeeId = @AccountEmployeeId) and (SystemApproverTypeId = 2) and (TimeEntryDate >= "& _ 
                "@TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId an"& _ 
                "d  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vueTimesheet"& _ 
                "SummaryPendingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForAppro"& _ 
                "val.Rejected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0) "& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountProjectId)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Submitted is written as passed to every row the filters reach: True keeps the rows
            ' in command 12's list, and False takes them out of it.
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 32 is the SystemApproverTypeId = 3 variant, with the view-prefixed
            ' AccountEmployeeId as its role column.
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            ' Same as command 30 except for the role filter: the view's AccountEmployeeId, with
            ' SystemApproverTypeId = 3.
            Me._commandCollection(32).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Rejected = @Rejected, IsRejected = @IsRe"& _ 
                "jected, InApproval = @InApproval, Submitted = @Submitted, ModifiedOn = @Modified"& _ 
                "On,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (SELECT dbo.AccountEmployeeTimeEntry.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimeshe"& _ 
                "etSummaryPendingForApproval INNER JOIN  dbo.AccountEmployeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheet"& _ 
                "SummaryPendingForApproval.TimeEntryAccountEmployeeId = dbo.AccountEmployeeTimeEn"& _ 
                "try.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjec"& _ 
                "tId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeTimeEntry.AccountEmployeeT"& _ 
                "imeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.AccountEmployeeTimeEntry.Accoun"& _ 
                "tProjectTaskId = dbo.AccountProjectTask.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAcc"& _ 
                "ountApproverType ON  dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTy"& _ 
                "peId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  (dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval.AccountEmployeeId = @AccountEmployeeId) and (SystemApproverTy"& _ 
                "peId = 3) and (TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEnt"& _ 
                "ryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPen"& _ 
                "dingForApproval.Submitted = 1) AND (dbo.vueTimesheetSummaryPendingForApproval.App"& _ 
                "roved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.Rejected = 0) )"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountProjectId)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 33 is the external user variant, comparing AccountExternalUserId with the
            ' same Int parameter.
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            ' Same as command 30 except for the role filter: the view's AccountExternalUserId,
            ' with SystemApproverTypeId = 4.
            Me._commandCollection(33).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Rejected = @Rejected, IsRejected = @IsRe"& _ 
                "jected, InApproval = @InApproval, Submitted = @Submitted, ModifiedOn = @Modified"& _ 
                "On,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (SELECT dbo.AccountEmployeeTimeEntry.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimeshe"& _ 
                "etSummaryPendingForApproval INNER JOIN  dbo.AccountEmployeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheet"& _ 
                "SummaryPendingForApproval.TimeEntryAccountEmployeeId = dbo.AccountEmployeeTimeEn"& _ 
                "try.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjec"& _ 
                "tId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeTimeEntry.AccountEmployeeT"& _ 
                "imeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.AccountEmployeeTimeEntry.Accoun"& _ 
                "tProjectTaskId = dbo.AccountProjectTask.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAcc"& _ 
                "ountApproverType ON  dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTy"& _ 
                "peId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  (dbo.vueTimesheetSummar"& _ 
                "yPendingForApproval.AccountExternalUserId = @AccountEmployeeId) and (SystemApprov"& _ 
                "erTypeId = 4) and (TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @Tim"& _ 
                "eEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueT"& _ 
                "imesheetSummaryPendingForApproval.Submitted = 1) AND (dbo.vueTimesheetSummaryPen"& _ 
                "dingForApproval.Approved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForApproval.Rej"& _ 
                "ected IS NULL OR  dbo.vueTimesheetSummaryPendingForApproval.Rejected = 0) )"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountProjectId)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Command 34, the leader variant, fills the last slot: the array bound of 34 leaves no
            ' room after it.
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            ' Same as command 30 except for the role filter: LeaderEmployeeId, without a table
            ' prefix, with SystemApproverTypeId = 1.
            Me._commandCollection(34).CommandText = "Update AccountEmployeeTimeEntryApprovalProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set Rejected = @Rejected, IsRejected = @IsRe"& _ 
                "jected, InApproval = @InApproval, Submitted = @Submitted, ModifiedOn = @Modified"& _ 
                "On,  ApprovedByEmployeeId = @AccountEmployeeId, ModifiedByEmployeeId = @AccountEm"& _ 
                "ployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryPeriodId = @AccountEmployeeTimeEntryPeriodId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"And Account"& _ 
                "ProjectId In (SELECT dbo.AccountEmployeeTimeEntry.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vueTimeshe"& _ 
                "etSummaryPendingForApproval INNER JOIN  dbo.AccountEmployeeTimeEntry "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON  dbo.vueTimesheet"& _ 
                "SummaryPendingForApproval.TimeEntryAccountEmployeeId = dbo.AccountEmployeeTimeEn"& _ 
                "try.AccountEmployeeId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval.AccountProjec"& _ 
                "tId = dbo.AccountEmployeeTimeEntry.AccountProjectId AND  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbo.vueTimesheetSummaryPendingForApproval"& _ 
                ".AccountEmployeeTimeEntryPeriodId = dbo.AccountEmployeeTimeEntry.AccountEmployeeT"& _ 
                "imeEntryPeriodId  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER Join  dbo.AccountProjectTask ON dbo.AccountEmployeeTimeEntry.Accoun"& _ 
                "tProjectTaskId = dbo.AccountProjectTask.AccountProjectTaskId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN  dbo.vueAcc"& _ 
                "ountApproverType ON  dbo.vueTimesheetSummaryPendingForApproval.AccountApprovalTy"& _ 
                "peId = dbo.vueAccountApproverType.AccountApprovalTypeId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where  (LeaderEmployeeId = @"& _ 
                "AccountEmployeeId) and (SystemApproverTypeId = 1) and (TimeEntryDate >= @TimeEntr"& _ 
                "yStartDate and TimeEntryDate <= @TimeEntryEndDate and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(dbo.vueTimesheetSummaryPen"& _ 
                "dingForApproval.Submitted = 1) AND (dbo.vueTimesheetSummaryPendingForApproval.App"& _ 
                "roved = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND  (dbo.vueTimesheetSummaryPendingForApproval.Rejected IS NULL OR  dbo."& _ 
                "vueTimesheetSummaryPendingForApproval.Rejected = 0) )"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dbo.AccountEmployeeTimeEntry.AccountProjectId)"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Rejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRejected", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRejected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InApproval", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InApproval", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submitted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Submitted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedOn", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovedByEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryPeriodId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryPeriodId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
