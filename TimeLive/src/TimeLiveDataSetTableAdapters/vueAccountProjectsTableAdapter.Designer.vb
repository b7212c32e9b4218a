Option Strict Off
Option Explicit On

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
    Public Class vueAccountProjectsTableAdapter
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
            tableMapping.DataSetTable = "vueAccountProjects"
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("ProjectCode", "ProjectCode")
            tableMapping.ColumnMappings.Add("PartyName", "PartyName")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("LeaderEmployeeId", "LeaderEmployeeId")
            tableMapping.ColumnMappings.Add("ProjectManagerEmployeeId", "ProjectManagerEmployeeId")
            tableMapping.ColumnMappings.Add("LeaderName", "LeaderName")
            tableMapping.ColumnMappings.Add("ProjectManagerName", "ProjectManagerName")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("IsActive", "IsActive")
            tableMapping.ColumnMappings.Add("Deadline", "Deadline")
            tableMapping.ColumnMappings.Add("EstimatedDuration", "EstimatedDuration")
            tableMapping.ColumnMappings.Add("EstimatedDurationUnit", "EstimatedDurationUnit")
            tableMapping.ColumnMappings.Add("ProjectStatusId", "ProjectStatusId")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("IsDisabled", "IsDisabled")
            tableMapping.ColumnMappings.Add("ProjectDescription", "ProjectDescription")
            tableMapping.ColumnMappings.Add("IsDeleted", "IsDeleted")
            tableMapping.ColumnMappings.Add("PartyDepartmentName", "PartyDepartmentName")
            tableMapping.ColumnMappings.Add("IsDeletedClient", "IsDeletedClient")
            tableMapping.ColumnMappings.Add("IsLock", "IsLock")
            tableMapping.ColumnMappings.Add("ProjectPrefix", "ProjectPrefix")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(20) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, ProjectDescription, IsDeleted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      PartyDepartmentName, IsDeletedClient, IsLock, ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountClientId = @AccountClientId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccountClientId, AccountId, AccountProjectId, Deadline, EstimatedDuratio"& _ 
                "n, EstimatedDurationUnit, IsActive, IsDeleted, IsDeletedClient, IsDisabled, Lead"& _ 
                "erEmployeeId, LeaderName, PartyDepartmentName, PartyName, ProjectCode, ProjectDe"& _ 
                "scription, ProjectManagerEmployeeId, ProjectManagerName, ProjectName, ProjectSta"& _ 
                "tusId, StartDate, Status FROM vueAccountProjects WHERE (AccountClientId = @Acco"& _ 
                "untClientId) AND (IsTemplate <> 1) AND (IsDisabled <> 1) AND (IsDeletedClient <>"& _ 
                " 1 OR IsDeletedClient IS NULL) AND (IsDeleted <> 1 OR IsDeleted IS NULL) OR (Acc"& _ 
                "ountProjectId = @AccountProjectId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountClientId, AccountId, AccountProjectId, Deadline, EstimatedDuratio"& _ 
                "n, EstimatedDurationUnit, IsActive, IsDeleted, IsDeletedClient, IsDisabled, Lead"& _ 
                "erEmployeeId, LeaderName, PartyDepartmentName, PartyName, ProjectCode, ProjectDe"& _ 
                "scription, ProjectManagerEmployeeId, ProjectManagerName, ProjectName, ProjectSta"& _ 
                "tusId, StartDate, Status FROM vueAccountProjects WHERE (IsTemplate = @IsTemplate"& _ 
                ") AND (AccountProjectId IN (SELECT AccountProjectId FROM AccountProjectEmployee "& _ 
                "WHERE (AccountProjectId = @AccountProjectId) AND (AccountEmployeeId = @AccountEm"& _ 
                "ployeeId)))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     AccountClientId, AccountId, AccountProjectId, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "IsActive, LeaderEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      PartyName, ProjectCode, ProjectManagerEmployeeId, ProjectManagerName, ProjectName, "& _ 
                "ProjectStatusId, StartDate, Status, ProjectDescription, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE   (AccountId = @AccountId And IsDisabled <> 1) OR ( (@AccountClientId = 0 And IsDisabled <> 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountClientId = @AccountClientId And IsDisabled <> 1) AND (IsTemplate <> 1) AND "& _ 
                "(LeaderEmployeeId = @AccountEmployeeId) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (@AccountClientId = 0 And IsDisabled <> 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountClientId = @AccountClientId And IsDisabled <> 1) AND (IsTemplate <> 1) AND "& _ 
                "(ProjectManagerEmployeeId = @AccountEmployeeId) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                       (@AccountClientId = 0 And IsDisabled <> 1 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      AccountClientId = @AccountClientId And IsDisabled <> 1)  AND (IsTemplate <> 1) AND "& _ 
                "(AccountProjectId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          (SELECT     AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            FROM          AccountProjectEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            WHERE      (AccountEmployeeId = @AccountEmployeeId))))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     a.AccountClientId, a.AccountId, a.AccountProjectId, a.Deadline, a.EstimatedDuration, "& _ 
                "a.EstimatedDurationUnit, a.IsActive, a.IsDeleted, a.IsDeletedClient, a.IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      a.IsLock, a.LeaderEmployeeId, a.LeaderName, a.PartyDepartmentName, a.PartyName, "& _ 
                "a.ProjectCode, a.ProjectDescription, a.ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      a.ProjectManagerName, a.ProjectName, a.ProjectStatusId, a.StartDate, a.Status"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects AS a LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          (SELECT     TOP (3) AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, "& _ 
                "AccountClientId, LeaderEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   LeaderName, ProjectManagerName, AccountId, IsActive, Deadline, "& _ 
                "EstimatedDuration, EstimatedDurationUnit, ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   ProjectDescription, IsTemplate, IsProject, AccountProjectTemplateId, "& _ 
                "SystemProjectBillingRateType, AccountProjectTypeId, ProjectType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   MasterAccountProjectTypeId, IsDeleted, PartyDepartmentName, "& _ 
                "IsDeletedClient, Completed, IsLock"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            FROM          vueAccountProjects AS vueAccountProjects_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            WHERE      (ISNULL(IsDeleted, 0) = 0) AND (AccountId = @AccountId)) AS b ON "& _ 
                "a.AccountProjectId = b.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (a.IsDisabled <> 1) AND (a.IsTemplate <> 1) AND (a.AccountProjectId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          (SELECT     AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            FROM          AccountProjectEmployee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            WHERE      (AccountEmployeeId = @AccountEmployeeId))) AND (ISNULL(a.IsDeleted, 0) = 0) "& _ 
                "AND (ISNULL(a.IsDeletedClient, 0) = 0) AND (ISNULL(b.IsLock, 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      = CASE WHEN isnull(a.IsLock, 0) = 1 THEN 1 ELSE 0 END)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "Select * from vueaccountprojects where AccountClientId = @AccountClientId And A"& _ 
                "ccountProjectId In (Select AccountProjectId From AccountProjectEmployee where Ac"& _ 
                "countEmployeeId = @AccountEmployeeId) And IsDisabled <> 1 Or AccountProjectId = "& _ 
                "@AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Order By ProjectName"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "Select * from vueaccountprojects where IsTemplate = @IsTemplate And AccountProje"& _ 
                "ctId In (Select AccountProjectId From AccountProjectEmployee where AccountEmploy"& _ 
                "eeId = @AccountEmployeeId) And IsDisabled <> 1 Or AccountProjectId = @AccountPro"& _ 
                "jectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Order By ProjectName"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT * FROM vueAccountProjects WHERE (IsTemplate = @IsTemplate) AND (AccountP"& _ 
                "rojectId IN (SELECT AccountProjectId "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM AccountProjectEmployee WH"& _ 
                "ERE (AccountEmployeeId = @AccountEmployeeId))) AND (IsDeleted <> 1 OR IsDeleted "& _ 
                "IS NULL) AND (IsDeletedClient <> 1 OR IsDeletedClient IS NULL) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (IsDisabled <> "& _ 
                "1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"OR (AccountProjectId = @AccountProjectId) ORDER BY ProjectName"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountClientId = @AccountClientId) AND (IsTemplate <> 1) And (IsDisabled <> 1)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT     a.AccountClientId, a.AccountId, a.AccountProjectId, a.Deadline, a.EstimatedDuration, "& _ 
                "a.EstimatedDurationUnit, a.IsActive, a.IsDeleted, a.IsDeletedClient, a.IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      a.IsLock, a.LeaderEmployeeId, a.LeaderName, a.PartyDepartmentName, a.PartyName, "& _ 
                "a.ProjectCode, a.ProjectDescription, a.ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      a.ProjectManagerName, a.ProjectName, a.ProjectStatusId, a.StartDate, a.Status, "& _ 
                "a.ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects AS a LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          (SELECT     TOP (3) AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, "& _ 
                "AccountClientId, LeaderEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   LeaderName, ProjectManagerName, AccountId, IsActive, Deadline, "& _ 
                "EstimatedDuration, EstimatedDurationUnit, ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   ProjectDescription, IsTemplate, IsProject, AccountProjectTemplateId, "& _ 
                "SystemProjectBillingRateType, AccountProjectTypeId, ProjectType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   MasterAccountProjectTypeId, IsDeleted, PartyDepartmentName, "& _ 
                "IsDeletedClient, Completed, IsLock, ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            FROM          vueAccountProjects AS vueAccountProjects_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            WHERE      (ISNULL(IsDeleted, 0) = 0) AND (AccountId = @AccountId) AND "& _ 
                "(IsTemplate = @IsTemplate)) AS b ON a.AccountProjectId = b.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (a.AccountId = @AccountId) AND (a.IsTemplate = @IsTemplate) AND (ISNULL(a.IsDeleted, 0) = 0) AND "& _ 
                "(ISNULL(a.IsDeletedClient, 0) = 0) AND (ISNULL(b.IsLock, 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      = CASE WHEN isnull(a.IsLock, 0) = 1 THEN 1 ELSE 0 END)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY a.ProjectName"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId) AND (AccountClientId = @AccountClientId)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT     a.AccountClientId, a.AccountId, a.AccountProjectId, a.Deadline, a.EstimatedDuration, "& _ 
                "a.EstimatedDurationUnit, a.IsActive, a.IsDeleted, a.IsDeletedClient, a.IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      a.IsLock, a.LeaderEmployeeId, a.LeaderName, a.PartyDepartmentName, a.PartyName, "& _ 
                "a.ProjectCode, a.ProjectDescription, a.ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      a.ProjectManagerName, a.ProjectName, a.ProjectStatusId, a.StartDate, a.Status, "& _ 
                "a.ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects AS a LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          (SELECT     TOP (3) AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, "& _ 
                "AccountClientId, LeaderEmployeeId, ProjectManagerEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   LeaderName, ProjectManagerName, AccountId, IsActive, Deadline, "& _ 
                "EstimatedDuration, EstimatedDurationUnit, ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   ProjectDescription, IsTemplate, IsProject, AccountProjectTemplateId, "& _ 
                "SystemProjectBillingRateType, AccountProjectTypeId, ProjectType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   MasterAccountProjectTypeId, IsDeleted, PartyDepartmentName, "& _ 
                "IsDeletedClient, Completed, IsLock, ProjectPrefix"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            FROM          vueAccountProjects AS vueAccountProjects_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                            WHERE      (ISNULL(IsDeleted, 0) = 0) AND (ISNULL(Completed, 0) = 0) AND "& _ 
                "(ISNULL(IsDeletedClient, 0) = 0) AND (AccountId = @AccountId) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                   (IsTemplate = @IsTemplate)) AS b ON a.AccountProjectId = b.AccountProjectId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (a.AccountId = @AccountId) AND (a.IsTemplate = @IsTemplate) AND (ISNULL(a.Completed, 0) = 0) AND "& _ 
                "(ISNULL(a.IsDeleted, 0) = 0) AND (ISNULL(a.IsDeletedClient, 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      = 0) AND (ISNULL(b.IsLock, 0) = CASE WHEN isnull(a.IsLock, 0) = 1 THEN 1 ELSE 0 END)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY a.ProjectName"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTemplate", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, ProjectDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId) AND (ProjectCode = @ProjectCode) AND (ISNULL(IsDeleted, 0) = 0) AND (IsTemplate <> 1)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCode", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT     AccountClientId, AccountId, AccountProjectId, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "IsActive, IsDisabled, LeaderEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      LeaderName, PartyName, ProjectCode, ProjectDescription, ProjectManagerEmployeeId, "& _ 
                "ProjectManagerName, ProjectName, ProjectStatusId, StartDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Status, IsTemplate, IsProject, AccountProjectTemplateId, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId) AND (IsTemplate <> 1) AND (IsDisabled <> 1)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT AccountClientId, AccountId, AccountProjectId, Deadline, EstimatedDuratio"& _ 
                "n, EstimatedDurationUnit, IsActive, IsDisabled, LeaderEmployeeId, LeaderName, Pa"& _ 
                "rtyName, ProjectCode, ProjectDescription, ProjectManagerEmployeeId, ProjectManag"& _ 
                "erName, ProjectName, ProjectStatusId, StartDate, Status, IsDeleted FROM vueAccou"& _ 
                "ntProjects WHERE (AccountProjectId = @AccountProjectId)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT     MAX(CAST(ProjectCode AS nvarchar)) AS ProjectCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         AccountProject"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (AccountId = @AccountId)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (IsTemplate <> 1) And (LeaderEmployeeId = @AccountEmployeeId) Or (AccountProjectId In "& _ 
                "(Select AccountProjectId From AccountProjectEmployee Where AccountEmployeeId = @AccountEmployeeId)) And (IsDisabled <> 1)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LeaderEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT AccountClientId, AccountId, AccountProjectId, Deadline , EstimatedDuratio"& _ 
                "n, EstimatedDurationUnit, IsActive, IsDisabled, LeaderEmployeeId, LeaderName, Par"& _ 
                "tyName, ProjectCode, ProjectDescription, ProjectManagerEmployeeId, ProjectManage"& _ 
                "rName, ProjectName, ProjectStatusId, StartDate, Status, IsDeleted FROM vueAccount"& _ 
                "Projects WHERE (ProjectCode = @projectcode)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@projectcode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT     AccountProjectId, ProjectName, StartDate, ProjectCode, PartyName, AccountClientId, "& _ 
                "LeaderEmployeeId, ProjectManagerEmployeeId, LeaderName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectManagerName, AccountId, IsActive, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "ProjectStatusId, Status, IsDisabled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ProjectDescription, IsDeleted"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         vueAccountProjects"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (IsTemplate <> 1) And (ProjectManagerEmployeeId = @AccountEmployeeId) Or (AccountProjectId In "& _ 
                "(Select AccountProjectId From AccountProjectEmployee Where AccountEmployeeId = @AccountEmployeeId)) And (IsDisabled <> 1)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectManagerEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT AccountClientId, AccountId, AccountProjectId, Deadline, EstimatedDuration, EstimatedDurationUnit, "& _ 
                "IsActive, LeaderEmployeeId, LeaderName, PartyName, ProjectCode, ProjectManagerEmployeeId, ProjectManagerName, "& _ 
                "ProjectName, ProjectStatusId, StartDate, Status, IsDeleted FROM vueAccountProjects "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE (AccountId = @AccountId) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "(@AccountClientId = 0 OR AccountClientId = @AccountClientId) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "(@IsActive = - 1 AND IsActive = IsActive OR @IsActive = 1 AND IsActive = 1 OR @IsActive = 0 AND "& _ 
                "(IsActive IS NULL OR IsActive = 0)) AND (@ProjectStatusId = 0 Or ProjectStatusId = @ProjectStatusId)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountClientId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsActive", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatusId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatusId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.vueAccountProjectsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountClientByAccountProjectId(ByVal AccountClientId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAccountClientByAccountProjectIdandIsDisabled(ByVal AccountClientId As Integer, ByVal AccountProjectId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedAccountProjects(ByVal IsTemplate As Boolean, ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IsTemplate,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountClientIdAndAccountEmployeeIdForReport(ByVal AccountId As Integer, ByVal AccountClientId As Integer, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountClientId,Integer)
            If (AccountEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeId(ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeIdAndAccountClientId(ByVal AccountClientId As Integer, ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeIdAndAccountProjectId(ByVal IsTemplate As Global.System.Nullable(Of Boolean), ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (IsTemplate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IsTemplate.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetAssignedDataByAccountEmployeeIdAndAccountProjectIdForIsDeleted(ByVal IsTemplate As Boolean, ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IsTemplate,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountClientId(ByVal AccountClientId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountClientId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountId(ByVal AccountId As Integer, ByVal IsTemplate As Boolean) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(IsTemplate,Boolean)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandAccountClientId(ByVal AccountId As Integer, ByVal AccountClientId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountClientId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandCompletedProject(ByVal AccountId As Integer, ByVal IsTemplate As Boolean) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(IsTemplate,Boolean)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdandProjectCode(ByVal AccountId As Integer, ByVal ProjectCode As String) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            If (ProjectCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ProjectCode,String)
            End If
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdForReport(ByVal AccountId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountProjectId(ByVal AccountProjectId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLastProjectCode(ByVal AccountId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLeaderEmployeeId(ByVal AccountEmployeeId As Global.System.Nullable(Of Integer)) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (AccountEmployeeId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByProjectCode(ByVal projectcode As String) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (projectcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(projectcode,String)
            End If
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByProjectManagerEmployeeId(ByVal AccountEmployeeId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForProjectReport(ByVal AccountId As Integer, ByVal AccountClientId As Integer, ByVal IsActive As String, ByVal ProjectStatusId As Integer) As TimeLiveDataSet.vueAccountProjectsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountClientId,Integer)
            If (IsActive Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsActive")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(IsActive,String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(ProjectStatusId,Integer)
            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Function GetvueAccountProjectsForReport(ByVal WhereClause As String) As TimeLiveDataSet.vueAccountProjectsDataTable
            Dim sc As SqlClient.SqlCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sel As String = "Select * from vueAccountProjects " & WhereClause

            sc.CommandText = sel
            Me.Adapter.SelectCommand = sc

            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Function GetAssignedDataByEmployeeIdProjectIdAndCompleted(ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer, ByVal Completed As Boolean, Optional ByVal IsTemplate As Boolean = False, Optional ByVal AccountId As Integer = -1, Optional ByVal IsFromCSV As Boolean = False, Optional ByVal ProjectName As String = "") As TimeLiveDataSet.vueAccountProjectsDataTable
            Dim sc As SqlClient.SqlCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sel As String = "Select * from vueAccountProjects "
            sel &= "WHERE "
            If AccountId <> -1 Then
                sel &= "(AccountId = " & AccountId & ") And "
            End If
            sel &= "(IsTemplate = " & If(IsTemplate, "1", "0") & ") AND "
            If Not Completed Then
                sel &= "(Completed = 0) And "
            End If
            sel &= "(AccountProjectId IN (SELECT AccountProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId = " & AccountEmployeeId & "))) AND "
            sel &= "(IsDeleted <> 1 OR IsDeleted Is NULL) AND (IsDeletedClient <> 1 OR IsDeletedClient IS NULL) AND (IsDisabled <> 1) "
            If IsFromCSV Then
                sel &= " And (ProjectName = @ProjectName) "
                sc.Parameters.AddWithValue("@ProjectName", If(ProjectName, ""))
            End If
            sel &= " OR (AccountProjectId = " & AccountProjectId & ") "
            sel &= "ORDER BY ProjectName"

            sc.CommandText = sel
            Me.Adapter.SelectCommand = sc

            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Function GetAssignedDataByEmployeeIdClientIdAndCompleted(ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer, ByVal AccountClientId As Integer, ByVal Completed As Boolean, Optional ByVal AccountId As Integer = -1) As TimeLiveDataSet.vueAccountProjectsDataTable
            Dim sc As SqlClient.SqlCommand = New SqlClient.SqlCommand("", Me.Connection)
            Dim sel As String = "Select * from vueAccountProjects "
            sel &= "WHERE "
            If AccountId <> -1 Then
                sel &= "(AccountId = " & AccountId & ") And "
            End If
            sel &= "(AccountClientId = " & AccountClientId & ") AND (IsTemplate = 0) AND "
            If Not Completed Then
                sel &= "(Completed = 0) And "
            End If
            sel &= "(AccountProjectId IN (SELECT AccountProjectId FROM AccountProjectEmployee WHERE (AccountEmployeeId = " & AccountEmployeeId & "))) AND "
            sel &= "(IsDeleted <> 1 OR IsDeleted Is NULL) AND (IsDisabled <> 1) OR (AccountProjectId = " & AccountProjectId & ") "
            sel &= "ORDER BY ProjectName"

            sc.CommandText = sel
            Me.Adapter.SelectCommand = sc

            Dim dataTable As TimeLiveDataSet.vueAccountProjectsDataTable = New TimeLiveDataSet.vueAccountProjectsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
