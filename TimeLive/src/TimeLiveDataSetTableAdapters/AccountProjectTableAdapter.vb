' Reads and updates AccountProject rows for the typed TimeLive dataset's table adapter. Each read
' method builds a SELECT string, places it on a new SelectCommand bound to the adapter's
' connection, and fills a fresh AccountProjectDataTable ordered by ProjectName. Because each read
' replaces Adapter.SelectCommand, a call discards whatever command the previous call left there.
' The update method works alone on its own connection.
Imports System.Data.SqlClient
Namespace TimeLiveDataSetTableAdapters

    Partial Class AccountProjectTableAdapter

        ''' <summary>
        ''' Returns projects assigned to the employee, plus the project whose id is
        ''' AccountProjectId. For example, AccountId=5, IsTemplate=False, Completed=True and
        ''' AccountProjectId=3 give "(AccountId = 5) And (IsTemplate = 0) AND ... OR
        ''' (AccountProjectId = 3)". Because SQL evaluates AND before OR, the row with id 3 is
        ''' returned whatever its account, template, deleted or disabled flags.
        ''' </summary>
        Public Function GetAssignedDataByEmployeeIdProjectIdAndCompleted(AccountProjectId As Integer, AccountEmployeeId As Integer, Completed As Boolean, Optional ByVal IsTemplate As Boolean = False, Optional ByVal AccountId As Integer = -1, Optional IsFromCSV As Boolean = False, Optional ProjectName As String = "") As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = New SqlCommand("", Me.Connection)

            Dim strSql As String = "Select * from AccountProject "
            strSql = strSql & "WHERE "
            ' -1 means no account filter, and it drops the AccountId condition entirely.
            If AccountId <> -1 Then
                strSql = strSql & "(AccountId = " & AccountId & ") And "
            End If
            strSql = strSql & "(IsTemplate = " & If(IsTemplate, 1, 0) & ") AND "

            ' When Completed is True, no condition is added, so completed and open projects both
            ' match.
            If Completed = False Then
                strSql = strSql & "(Completed = 0) And "
            End If

            strSql = strSql & "(AccountProjectId IN (SELECT AccountProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId = " & AccountEmployeeId & "))) AND "
            strSql = strSql & "(IsDeleted <> 1 OR IsDeleted Is NULL) AND (IsDisabled <> 1) "

            ' ProjectName is the only value sent as a parameter. If(ProjectName, "") turns Nothing
            ' into an empty string, which matches only an empty ProjectName.
            If IsFromCSV Then
                strSql = strSql & " And (ProjectName = @ProjectName) "
                Me.Adapter.SelectCommand.Parameters.AddWithValue("@ProjectName", If(ProjectName, ""))
            End If

            strSql = strSql & " OR (AccountProjectId = " & AccountProjectId & ") "
            strSql = strSql & "ORDER BY ProjectName"

            Me.Adapter.SelectCommand.CommandText = strSql

            Dim dataTable As New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Uses the same AND-then-OR layout as the method above, but adds a client filter and
        ''' always excludes templates. The row with id AccountProjectId is still returned through
        ''' the trailing OR.
        ''' </summary>
        Public Function GetAssignedDataByEmployeeIdClientIdAndCompleted(AccountProjectId As Integer, AccountEmployeeId As Integer, _
                                                                        AccountClientId As Integer, Completed As Boolean, Optional ByVal AccountId As Integer = -1) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = New SqlCommand("", Me.Connection)
            Dim strSql As String = "Select * from AccountProject "
            strSql = strSql & "WHERE "
            If AccountId <> -1 Then
                strSql = strSql & "(AccountId = " & AccountId & ") And "
            End If
            strSql = strSql & "(AccountClientId = " & AccountClientId & ") AND (IsTemplate = 0) AND "
            If Completed = False Then
                strSql = strSql & "(Completed = 0) And "
            End If
            strSql = strSql & "(AccountProjectId IN (SELECT AccountProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId = " & AccountEmployeeId & "))) AND "
            strSql = strSql & "(IsDeleted <> 1 OR IsDeleted Is NULL) AND (IsDisabled <> 1) OR (AccountProjectId = " & AccountProjectId & ") "
            strSql = strSql & "ORDER BY ProjectName"
            Me.Adapter.SelectCommand.CommandText = strSql
            Dim dataTable As New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Sets the named column to NULL on every project of the account and always returns
        ''' Nothing. The column name is wrapped by QuoteIdentifier, for example Notes becomes
        ''' [Notes]. The command timeout of 1000 is in seconds, and the Finally block closes the
        ''' connection even if the update throws.
        ''' </summary>
        Public Function UpdateProjectCustomFieldByCustomFieldId(ByVal CustomFieldColumnName As String, ByVal AccountId As Integer) As Object
            Dim con As New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = con
            Dim CommandText As String = "Update AccountProject Set " & New SqlCommandBuilder().QuoteIdentifier(CustomFieldColumnName) & " = NULL Where AccountId = " & AccountId
            cmd.CommandText = CommandText
            cmd.CommandTimeout = 1000
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            Return Nothing
        End Function

        Public Function GetAccountProjectsByAccountId(ByVal AccountId As Integer) As TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.SelectCommand = New SqlCommand("", Me.Connection)


            Dim strSql As String = "Select * from AccountProject "
            strSql = strSql & "WHERE "
            ' With -1, only the deleted and disabled filters remain, so projects from every
            ' account are returned.
            If AccountId <> -1 Then
                strSql = strSql & "(AccountId = " & AccountId & ") AND "
            End If
            strSql = strSql & "(IsDeleted <> 1 OR IsDeleted Is NULL) AND (IsDisabled <> 1) "
            strSql = strSql & "ORDER BY ProjectName"

            Me.Adapter.SelectCommand.CommandText = strSql

            Dim dataTable As New TimeLiveDataSet.AccountProjectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

End Namespace
