Namespace AccountEmployeeTimeEntryTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTimeEntryApprovalPendingForEMailTableAdapter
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
            tableMapping.DataSetTable = "vueAccountEmployeeTimeEntryApprovalPendingForEMail"
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("LeaderEmployeeId", "LeaderEmployeeId")
            tableMapping.ColumnMappings.Add("ProjectManagerEmployeeId", "ProjectManagerEmployeeId")
            tableMapping.ColumnMappings.Add("ApprovalTypeName", "ApprovalTypeName")
            tableMapping.ColumnMappings.Add("AccountApprovalPathId", "AccountApprovalPathId")
            tableMapping.ColumnMappings.Add("AccountApprovalTypeId", "AccountApprovalTypeId")
            tableMapping.ColumnMappings.Add("SystemApproverTypeId", "SystemApproverTypeId")
            tableMapping.ColumnMappings.Add("AccountExternalUserId", "AccountExternalUserId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("ApprovalPathSequence", "ApprovalPathSequence")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryId", "AccountEmployeeTimeEntryId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalId", "TimeSheetApprovalId")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalPathId", "TimeSheetApprovalPathId")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("ProjectDescription", "ProjectDescription")
            tableMapping.ColumnMappings.Add("ProjectCode", "ProjectCode")
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("TaskDescription", "TaskDescription")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("TimeSheetApprovalTypeId", "TimeSheetApprovalTypeId")
            tableMapping.ColumnMappings.Add("TotalTime", "TotalTime")
            tableMapping.ColumnMappings.Add("TimeEntryDate", "TimeEntryDate")
            tableMapping.ColumnMappings.Add("Comments", "Comments")
            tableMapping.ColumnMappings.Add("IsReject", "IsReject")
            tableMapping.ColumnMappings.Add("IsApproved", "IsApproved")
            tableMapping.ColumnMappings.Add("MaxApprovalPathSequence", "MaxApprovalPathSequence")
            tableMapping.ColumnMappings.Add("TimeEntryAccountEmployeeId", "TimeEntryAccountEmployeeId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("ApproverEmployeeId", "ApproverEmployeeId")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("EmployeeManagerId", "EmployeeManagerId")
            tableMapping.ColumnMappings.Add("TotalMinutes", "TotalMinutes")
            tableMapping.ColumnMappings.Add("NonBillableTotalMinutes", "NonBillableTotalMinutes")
            tableMapping.ColumnMappings.Add("BillableTotalMinutes", "BillableTotalMinutes")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, Approval"& _ 
                "TypeName, AccountApprovalPathId, AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "SystemApproverTypeId, AccountExternalUserId, AccountEmployeeId, ApprovalPathSeq"& _ 
                "uence, AccountEmployeeTimeEntryId, TimeSheetApprovalId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, TaskName,"& _ 
                " AccountProjectTaskId, TaskDescription, EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Approved, TimeSheetApprovalTypeId, TotalTime, TimeEntryDate, Comments, IsReject,"& _ 
                " IsApproved, MaxApprovalPathSequence, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "TimeEntryAccountEmployeeId, AccountId, EMailAddress, ApproverEmployeeId, Descrip"& _ 
                "tion, EmployeeManagerId, TotalMinutes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "NonBillableTotalMinutes, BillableTotalMinutes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAcc"& _ 
                "ountEmployeeTimeEntryApprovalPendingEMail"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable = New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ' CUSTOMIZE - SELECT COMMANDS
        Public Function GetApprovalEntriesForTeamLeadEmail(ByVal TimeEntryAccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal AccountEmployeeId As System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable

            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sql As String = "select * from vueAccountEmployeeTimeEntryApprovalPending where "

            ' FILTER FOR TEAM LEAD ONLY
            sql &= " (LeaderEmployeeId = @AccountEmployeeId ) and (SystemApproverTypeId = 1) and "

            ' ONLY FIRST 5 APPROVAL LEVELS ARE ALLOWED
            sql &= "("
            sql &= " (ApprovalPathSequence = 1)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 2)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 3)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 4)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 5)"
            sql &= ")"
            sql &= " and "

            sql &= "("

            ' CRITERIA
            sql &= "TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and "
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryStartDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryStartDate").Value = TimeEntryStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryEndDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryEndDate").Value = TimeEntryEndDate
            If Not TimeEntryAccountEmployeeId = 0 Then
                sql &= "TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and "
                Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryAccountEmployeeId", Data.SqlDbType.Int)
                Me.Adapter.SelectCommand.Parameters("@TimeEntryAccountEmployeeId").Value = TimeEntryAccountEmployeeId
            End If

            sql &= "Approved = 0) and (Rejected Is Null or Rejected = 0) and (Submitted = 1"

            sql &= ") Order By TimeEntryDate desc"
            Me.Adapter.SelectCommand.CommandText = sql

            ' PARAMETERS
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeId", Data.SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeId").Value = AccountEmployeeId

            Dim dataTable As New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
            Me.Adapter.Fill(dataTable)

            Return dataTable

        End Function

        Public Function GetApprovalEntriesForProjectManagerEmail(ByVal TimeEntryAccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal AccountEmployeeId As System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable

            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sql As String = "select * from vueAccountEmployeeTimeEntryApprovalPending where "

            ' FILTER FOR PROJECT MANAGER ONLY
            sql &= " (ProjectManagerEmployeeId = @AccountEmployeeId ) and (SystemApproverTypeId = 2) and "

            ' ONLY FIRST 5 APPROVAL LEVELS ARE ALLOWED
            sql &= "("
            sql &= " (ApprovalPathSequence = 1)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 2)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 3)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 4)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 5)"
            sql &= ")"
            sql &= " and "

            sql &= "("

            ' CRITERIA
            sql &= "TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and "
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryStartDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryStartDate").Value = TimeEntryStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryEndDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryEndDate").Value = TimeEntryEndDate
            If Not TimeEntryAccountEmployeeId = 0 Then
                sql &= "TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and "
                Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryAccountEmployeeId", Data.SqlDbType.Int)
                Me.Adapter.SelectCommand.Parameters("@TimeEntryAccountEmployeeId").Value = TimeEntryAccountEmployeeId
            End If

            sql &= "Approved = 0) and (Rejected Is Null or Rejected = 0) and (Submitted = 1"

            sql &= ") Order By TimeEntryDate desc"
            Me.Adapter.SelectCommand.CommandText = sql

            ' PARAMETERS
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeId", Data.SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeId").Value = AccountEmployeeId

            Dim dataTable As New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
            Me.Adapter.Fill(dataTable)

            Return dataTable

        End Function

        Public Function GetApprovalEntriesForSpecificEmployeeEmail(ByVal TimeEntryAccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal AccountEmployeeId As System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable

            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sql As String = "select * from vueAccountEmployeeTimeEntryApprovalPending where "

            ' FILTER FOR SPECIFIC EMPLOYEE ONLY
            sql &= " (AccountEmployeeId = @AccountEmployeeId ) and (SystemApproverTypeId = 3) and "

            ' ONLY FIRST 5 APPROVAL LEVELS ARE ALLOWED
            sql &= "("
            sql &= " (ApprovalPathSequence = 1)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 2)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 3)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 4)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 5)"
            sql &= ")"
            sql &= " and "

            sql &= "("

            ' CRITERIA
            sql &= "TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and "
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryStartDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryStartDate").Value = TimeEntryStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryEndDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryEndDate").Value = TimeEntryEndDate
            If Not TimeEntryAccountEmployeeId = 0 Then
                sql &= "TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and "
                Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryAccountEmployeeId", Data.SqlDbType.Int)
                Me.Adapter.SelectCommand.Parameters("@TimeEntryAccountEmployeeId").Value = TimeEntryAccountEmployeeId
            End If

            sql &= "Approved = 0) and (Rejected Is Null or Rejected = 0) and (Submitted = 1"

            sql &= ") Order By TimeEntryDate desc"
            Me.Adapter.SelectCommand.CommandText = sql

            ' PARAMETERS
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeId", Data.SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeId").Value = AccountEmployeeId

            Dim dataTable As New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
            Me.Adapter.Fill(dataTable)

            Return dataTable

        End Function

        Public Function GetApprovalEntriesForSpecificExternalUserEmail(ByVal TimeEntryAccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal AccountEmployeeId As System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable

            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sql As String = "select * from vueAccountEmployeeTimeEntryApprovalPending where "

            ' FILTER FOR SPECIFIC EXTERNAL USER ONLY
            sql &= " (AccountExternalUserId = @AccountEmployeeId ) and (SystemApproverTypeId = 4) and "

            ' ONLY FIRST 5 APPROVAL LEVELS ARE ALLOWED
            sql &= "("
            sql &= " (ApprovalPathSequence = 1)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 2)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 3)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 4)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 5)"
            sql &= ")"
            sql &= " and "

            sql &= "("

            ' CRITERIA
            sql &= "TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and "
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryStartDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryStartDate").Value = TimeEntryStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryEndDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryEndDate").Value = TimeEntryEndDate
            If Not TimeEntryAccountEmployeeId = 0 Then
                sql &= "TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and "
                Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryAccountEmployeeId", Data.SqlDbType.Int)
                Me.Adapter.SelectCommand.Parameters("@TimeEntryAccountEmployeeId").Value = TimeEntryAccountEmployeeId
            End If

            sql &= "Approved = 0) and (Rejected Is Null or Rejected = 0) and (Submitted = 1"

            sql &= ") Order By TimeEntryDate desc"
            Me.Adapter.SelectCommand.CommandText = sql

            ' PARAMETERS
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeId", Data.SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeId").Value = AccountEmployeeId

            Dim dataTable As New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
            Me.Adapter.Fill(dataTable)

            Return dataTable

        End Function

        Public Function GetApprovalEntriesForEmployeeManagerEmail(ByVal TimeEntryAccountEmployeeId As Integer, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal AccountEmployeeId As System.Nullable(Of Integer)) As AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable

            Me.Adapter.SelectCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sql As String = "select * from vueAccountEmployeeTimeEntryApprovalPending where "

            ' FILTER FOR EMPLOYEE MANAGER ONLY
            sql &= " (EmployeeManagerId = @AccountEmployeeId ) and (SystemApproverTypeId = 5) and "

            ' ONLY FIRST 5 APPROVAL LEVELS ARE ALLOWED
            sql &= "("
            sql &= " (ApprovalPathSequence = 1)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 2)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 3)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 4)"
            sql &= " or "
            sql &= " (ApprovalPathSequence = 5)"
            sql &= ")"
            sql &= " and "

            sql &= "("

            ' CRITERIA
            sql &= "TimeEntryDate >= @TimeEntryStartDate and TimeEntryDate <= @TimeEntryEndDate and "
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryStartDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryStartDate").Value = TimeEntryStartDate
            Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryEndDate", Data.SqlDbType.DateTime)
            Me.Adapter.SelectCommand.Parameters("@TimeEntryEndDate").Value = TimeEntryEndDate
            If Not TimeEntryAccountEmployeeId = 0 Then
                sql &= "TimeEntryAccountEmployeeId = @TimeEntryAccountEmployeeId and "
                Me.Adapter.SelectCommand.Parameters.Add("@TimeEntryAccountEmployeeId", Data.SqlDbType.Int)
                Me.Adapter.SelectCommand.Parameters("@TimeEntryAccountEmployeeId").Value = TimeEntryAccountEmployeeId
            End If

            sql &= "Approved = 0) and (Rejected Is Null or Rejected = 0) and (Submitted = 1"

            sql &= ") Order By TimeEntryDate desc"
            Me.Adapter.SelectCommand.CommandText = sql

            ' PARAMETERS
            Me.Adapter.SelectCommand.Parameters.Add("@AccountEmployeeId", Data.SqlDbType.Int)
            Me.Adapter.SelectCommand.Parameters("@AccountEmployeeId").Value = AccountEmployeeId

            Dim dataTable As New AccountEmployeeTimeEntry.vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable
            Me.Adapter.Fill(dataTable)

            Return dataTable

        End Function

    End Class

End Namespace
