''' <summary>
''' The rows a data test starts from, written straight to the database (ConnectionString: the SQL Server
''' stand-in that ./run.sh test starts, loaded with App_Data/TimeLive.sql). Each test makes its own account.
''' Scalar and Execute run any other SQL a test needs there.
''' </summary>
Public Module Rows
    ''' <summary>
    ''' Inserts a row from column/value pairs (a later pair of the same column wins) and returns its identity (0 for a
    ''' table without one).
    ''' </summary>
    Public Function Insert(table As String, ParamArray columnsAndValues() As Object) As Integer
        Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To columnsAndValues.Length - 1 Step 2
            row(CStr(columnsAndValues(i))) = columnsAndValues(i + 1)
        Next
        Dim value = Scalar("INSERT INTO " & table & " (" & String.Join(", ", row.Keys) & ") VALUES (" &
                           String.Join(", ", row.Keys.Select(Function(c, i) "@p" & i)) & "); SELECT SCOPE_IDENTITY()", row.Values.ToArray())
        Return If(IsDBNull(value), 0, CInt(value))
    End Function

    ''' <summary>
    ''' The database of the running site: DB_CONNECTION when it is set, else the one App.config names (the stand-in that
    ''' web.config names, which the program's adapters in these tests use too).
    ''' </summary>
    Public ReadOnly Property ConnectionString As String
        Get
            Dim connection = Environment.GetEnvironmentVariable("DB_CONNECTION")
            Return If(String.IsNullOrEmpty(connection), ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString, connection)
        End Get
    End Property

    ''' <summary>Runs a statement with parameters @p0, @p1, ... and returns the first value it selects.</summary>
    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Return Run(sql, values, Function(command) command.ExecuteScalar())
    End Function

    ''' <summary>Runs a statement with parameters @p0, @p1, ... and returns the number of rows it changed.</summary>
    Public Function Execute(sql As String, ParamArray values() As Object) As Integer
        Return Run(sql, values, Function(command) command.ExecuteNonQuery())
    End Function

    Private Function Run(Of T)(sql As String, values() As Object, perform As Func(Of SqlCommand, T)) As T
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            connection.Open()
            Return perform(command)
        End Using
    End Function

    ''' <summary>A new account with one employee; returns the account id and sets employeeId.</summary>
    Public Function NewAccount(ByRef employeeId As Integer) As Integer
        Dim accountId = Insert("Account", "AccountName", "Test " & Guid.NewGuid().ToString("N"))
        employeeId = NewEmployee(accountId, "Ann", "Admin")
        Return accountId
    End Function

    Public Function NewEmployee(accountId As Integer, firstName As String, lastName As String, ParamArray columnsAndValues() As Object) As Integer
        Return Insert("AccountEmployee", {"AccountId", accountId, "FirstName", firstName, "LastName", lastName, "EMailAddress", firstName.ToLower() & "@example.com",
                      "Username", Guid.NewGuid().ToString("N"), "IsDisabled", False, "IsDeleted", False}.Concat(columnsAndValues).ToArray())
    End Function

    ''' <summary>A project of the account, open and enabled unless columnsAndValues say otherwise.</summary>
    Public Function NewProject(accountId As Integer, employeeId As Integer, name As String, ParamArray columnsAndValues() As Object) As Integer
        Return Insert("AccountProject", {"AccountId", accountId, "ProjectName", name, "ProjectDescription", name, "ProjectCode", name,
                      "AccountProjectTypeId", 1, "AccountClientId", 0, "ProjectStatusId", 1, "ProjectManagerEmployeeId", employeeId,
                      "CreatedByEmployeeId", employeeId, "ModifiedByEmployeeId", employeeId}.Concat(columnsAndValues).ToArray())
    End Function
End Module
