Namespace dsEmployeeAttendanceSummaryReportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountAttendanceTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vueAccountAttendance"
            tableMapping.ColumnMappings.Add("EmployeeCode", "EmployeeCode")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("InOut", "InOut")
            tableMapping.ColumnMappings.Add("TotalInOut", "TotalInOut")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT EmployeeCode, EmployeeName, InOut, Count(InOut) as TotalInOut FROM vueAcco"& _ 
                "untAttendance where AccountEmployeeAttendanceId in (select max(AccountEmployeeA"& _ 
                "ttendanceId) FROM AccountEmployeeAttendance where (AccountEmployeeId =vueAccount"& _ 
                "Attendance.AccountEmployeeId) And (AttendanceDate = vueAccountAttendance.Attendan"& _ 
                "ceDate) And (InOut = vueAccountAttendance.InOut) GROUP BY AttendanceDate) and (In"& _ 
                "Out = 'In') and  (AccountId = @AccountId) and  (AccountEmployeeId in (129)) And ("& _ 
                "(AttendanceDate >= @AttendanceStartDate and AttendanceDate <= @AttendanceEndDate"& _ 
                ")) GROUP BY EmployeeCode, EmployeeName, InOut"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AttendanceStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AttendanceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AttendanceEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AttendanceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable, ByVal AccountId As Global.System.Nullable(Of Integer), ByVal AttendanceStartDate As Date, ByVal AttendanceEndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AccountId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AttendanceStartDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AttendanceEndDate,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal AccountId As Global.System.Nullable(Of Integer), ByVal AttendanceStartDate As Date, ByVal AttendanceEndDate As Date) As dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AccountId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AttendanceStartDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AttendanceEndDate,Date)
            Dim dataTable As dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable = New dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Function GetDataForEmployeeAttendanceSummaryReport(ByVal AccountId As Integer, ByVal AccountEmployees As String, ByVal AttendanceStartDate As Date, ByVal AttendanceEndDate As Date) As dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable
            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim cmdTxt As String = "SELECT EmployeeCode, EmployeeName, InOut, Count(InOut) as TotalInOut FROM vueAcc"& _ 
                "ountAttendance where AccountEmployeeAttendanceId in (select max(AccountEmployee"& _ 
                "AttendanceId) FROM AccountEmployeeAttendance where (AccountEmployeeId =vueAccoun"& _ 
                "tAttendance.AccountEmployeeId) And (AttendanceDate = vueAccountAttendance.Attenda"& _ 
                "nceDate) And (InOut = vueAccountAttendance.InOut) GROUP BY AttendanceDate) "
            cmdTxt += "and (InOut = 'In') and "
            cmdTxt += " (AccountId = @AccountId) and "

            Me.Adapter.SelectCommand.Parameters.Add("@AccountId", SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountId").Value = AccountId
            If (AccountEmployees <> "") Then
                Dim employeeIds As New List(Of String)
                For Each employeeId As String In AccountEmployees.Split(","c)
                    employeeIds.Add(Integer.Parse(employeeId.Trim()).ToString())
                Next
                cmdTxt += " (AccountEmployeeId in (" & String.Join(",", employeeIds) & ")) And "
                Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployees", SqlDbType.VarChar)
                Me.Adapter.SelectCommand.Parameters("@AccountEmployees").Value = AccountEmployees
            End If

            cmdTxt += "("
            cmdTxt += "(AttendanceDate >= @AttendanceStartDate and AttendanceDate <= @AttendanceEndDate)"

            Me.Adapter.SelectCommand.Parameters.Add("@AttendanceStartDate", SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@AttendanceStartDate").Value = AttendanceStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@AttendanceEndDate", SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@AttendanceEndDate").Value = AttendanceEndDate
            cmdTxt += ") "
            cmdTxt += "GROUP BY EmployeeCode, EmployeeName, InOut"
            Me.Adapter.SelectCommand.CommandText = cmdTxt
            Dim dataTable As dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable = New dsEmployeeAttendanceSummaryReport.vueAccountAttendanceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
