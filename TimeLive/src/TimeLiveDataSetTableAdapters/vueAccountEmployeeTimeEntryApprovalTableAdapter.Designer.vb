Namespace TimeLiveDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountEmployeeTimeEntryApprovalTableAdapter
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
            tableMapping.DataSetTable = "vueAccountEmployeeTimeEntryApproval"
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
            tableMapping.ColumnMappings.Add("TimeEntryAccountEmployeeId", "TimeEntryAccountEmployeeId")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, Appro"& _ 
                "valTypeName, AccountApprovalPathId, AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemApproverTypeId, AccountExternalUserId,"& _ 
                " AccountEmployeeId, ApprovalPathSequence, AccountEmployeeTimeEntryId, TimeSheetAp"& _ 
                "provalId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, "& _ 
                "TaskName, AccountProjectTaskId, TaskDescription, EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Approved, TimeSheetApprovalTypeId, TotalTime, TimeEntryDate, Comments, IsReject, "& _ 
                "IsApproved, TimeEntryAccountEmployeeId, EMailAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeEntryApp"& _ 
                "roval"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, Appro"& _ 
                "valTypeName, AccountApprovalPathId, AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemApproverTypeId, AccountExternalUserId,"& _ 
                " AccountEmployeeId, ApprovalPathSequence, AccountEmployeeTimeEntryId, TimeSheetAp"& _ 
                "provalId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, "& _ 
                "TaskName, AccountProjectTaskId, TaskDescription, EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Approved, TimeSheetApprovalTypeId, TotalTime, TimeEntryDate, Comments, IsReject, "& _ 
                "IsApproved, TimeEntryAccountEmployeeId, EMailAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeEntryApp"& _ 
                "roval"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryId = @AccountEmployeeTimeEntryId"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, Appro"& _ 
                "valTypeName, AccountApprovalPathId, AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemApproverTypeId, AccountExternalUserId,"& _ 
                " AccountEmployeeId, ApprovalPathSequence, AccountEmployeeTimeEntryId, TimeSheetAp"& _ 
                "provalId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, "& _ 
                "TaskName, AccountProjectTaskId, TaskDescription, EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Approved, TimeSheetApprovalTypeId, TotalTime, TimeEntryDate, Comments, IsReject, "& _ 
                "IsApproved, TimeEntryAccountEmployeeId, EMailAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeEntryApp"& _ 
                "roval"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where AccountEmployeeTimeEntryId = @AccountEmployeeTimeEntryId And TimeEntryAcc"& _ 
                "ountEmployeeId =@TimeEntryAccountEmployeeId"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, Appro"& _ 
                "valTypeName, AccountApprovalPathId, AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemApproverTypeId, AccountExternalUserId,"& _ 
                " AccountEmployeeId, ApprovalPathSequence, AccountEmployeeTimeEntryId, TimeSheetAp"& _ 
                "provalId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, "& _ 
                "TaskName, AccountProjectTaskId, TaskDescription, EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Approved, TimeSheetApprovalTypeId, TotalTime, TimeEntryDate, Comments, IsReject, "& _ 
                "IsApproved, TimeEntryAccountEmployeeId, EMailAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeEntryApp"& _ 
                "roval"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeTimeEntryId = @AccountEmployeeTimeEntryId) AND (Acc"& _ 
                "ountId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     AccountId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM     "& _ 
                "     AccountEMailNotificationPreference"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE      (SystemEMailNotificationId"& _ 
                " = 14) AND (Enabled = 'True'))) AND (TimeEntryAccountEmployeeId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     Ac"& _ 
                "countEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM          AccountEMailNotificationPreference"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                          WHERE      (SystemEMailNotificationId = 16) AND (Enabled = 'True'"& _ 
                "))) AND (AccountProjectId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "& _ 
                "FROM          AccountEMailNotificationPreference"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE      (SystemEMailNoti"& _ 
                "ficationId = 15) AND (Enabled = 'True')))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, Appro"& _ 
                "valTypeName, AccountApprovalPathId, AccountApprovalTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemApproverTypeId, AccountExternalUserId,"& _ 
                " AccountEmployeeId, ApprovalPathSequence, AccountEmployeeTimeEntryId, TimeSheetAp"& _ 
                "provalId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, "& _ 
                "TaskName, AccountProjectTaskId, TaskDescription, EmployeeName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Approved, TimeSheetApprovalTypeId, TotalTime, TimeEntryDate, Comments, IsReject, "& _ 
                "IsApproved, TimeEntryAccountEmployeeId, EMailAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeEntryApp"& _ 
                "roval"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (AccountEmployeeTimeEntryId = @AccountEmployeeTimeEntryId) AND (Acc"& _ 
                "ountId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     AccountId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM     "& _ 
                "     AccountEMailNotificationPreference"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE      (SystemEMailNotificationId"& _ 
                " = 17) AND (Enabled = 'True'))) AND (TimeEntryAccountEmployeeId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     Ac"& _ 
                "countEmployeeId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM          AccountEMailNotificationPreference"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                          WHERE      (SystemEMailNotificationId = 19) AND (Enabled = 'True'"& _ 
                "))) AND (AccountProjectId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "& _ 
                "FROM          AccountEMailNotificationPreference"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE      (SystemEMailNoti"& _ 
                "ficationId = 18) AND (Enabled = 'True')))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeTimeEntryId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeTimeEntryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountApprovalPathId, AccountApprovalTypeId, AccountEmployeeId, Account"& _ 
                "EmployeeTimeEntryId, AccountExternalUserId, AccountProjectId, AccountProjectTaskI"& _ 
                "d, ApprovalPathSequence, ApprovalTypeName, Approved, Comments, EMailAddress, Empl"& _ 
                "oyeeName, IsApproved, IsReject, LeaderEmployeeId, ProjectCode, ProjectDescription"& _ 
                ", ProjectManagerEmployeeId, ProjectName, SystemApproverTypeId, TaskDescription, T"& _ 
                "askName, TimeEntryAccountEmployeeId, TimeEntryDate, TimeSheetApprovalId, TimeShee"& _ 
                "tApprovalPathId, TimeSheetApprovalTypeId, TotalTime FROM vueAccountEmployeeTimeE"& _ 
                "ntryApproval WHERE (TimeSheetApprovalId = @TimeSheetApprovalId) AND (TimeEntryAcc"& _ 
                "ountEmployeeId = @TimeEntryAccountEmployeeId)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeSheetApprovalId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeSheetApprovalId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeEntryAccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryAccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeTimeEntryId(ByVal AccountEmployeeTimeEntryId As Integer) As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeTimeEntryIdAndTimeEntryAccountEmployeeId(ByVal AccountEmployeeTimeEntryId As Integer, ByVal TimeEntryAccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TimeEntryAccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeTimeEntryIdApprovedEMail(ByVal AccountEmployeeTimeEntryId As Integer) As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeTimeEntryIdRejectedEMail(ByVal AccountEmployeeTimeEntryId As Integer) As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByTimeSheetApprovalIdAndTimeEntryAccountEmployeeId(ByVal TimeSheetApprovalId As Global.System.Nullable(Of Integer), ByVal TimeEntryAccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (TimeSheetApprovalId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TimeSheetApprovalId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TimeEntryAccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable = New TimeLiveDataSet.vueAccountEmployeeTimeEntryApprovalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
