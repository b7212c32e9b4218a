Option Strict Off
Option Explicit On

Namespace AccountEmployeeTimeOffTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class vueAccountEmployeeTimeOffLastScheduleTableAdapter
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
            tableMapping.DataSetTable = "vueAccountEmployeeTimeOffLastSchedule"
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicyId", "AccountTimeOffPolicyId")
            tableMapping.ColumnMappings.Add("TimeOffApprovalTypeId", "TimeOffApprovalTypeId")
            tableMapping.ColumnMappings.Add("LastTimeOffCalculationScheduledTime", "LastTimeOffCalculationScheduledTime")
            tableMapping.ColumnMappings.Add("TotalYears", "TotalYears")
            tableMapping.ColumnMappings.Add("TotalDays", "TotalDays")
            tableMapping.ColumnMappings.Add("TotalMonth", "TotalMonth")
            tableMapping.ColumnMappings.Add("TotalWeeks", "TotalWeeks")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicy", "AccountTimeOffPolicy")
            tableMapping.ColumnMappings.Add("MasterTimeOffPolicyId", "MasterTimeOffPolicyId")
            tableMapping.ColumnMappings.Add("AccountTimeOffPolicyDetailId", "AccountTimeOffPolicyDetailId")
            tableMapping.ColumnMappings.Add("AccountTimeOffTypeId", "AccountTimeOffTypeId")
            tableMapping.ColumnMappings.Add("SystemEarnPeriodId", "SystemEarnPeriodId")
            tableMapping.ColumnMappings.Add("SystemResetToZeroTypeId", "SystemResetToZeroTypeId")
            tableMapping.ColumnMappings.Add("ResetToHours", "ResetToHours")
            tableMapping.ColumnMappings.Add("EarnHours", "EarnHours")
            tableMapping.ColumnMappings.Add("MaximumAvailable", "MaximumAvailable")
            tableMapping.ColumnMappings.Add("MasterTimeOffPolicyDetailId", "MasterTimeOffPolicyDetailId")
            tableMapping.ColumnMappings.Add("SystemEarnPeriod", "SystemEarnPeriod")
            tableMapping.ColumnMappings.Add("AccountTimeOffType", "AccountTimeOffType")
            tableMapping.ColumnMappings.Add("IsTimeOffRequestRequired", "IsTimeOffRequestRequired")
            tableMapping.ColumnMappings.Add("InitialSetToHours", "InitialSetToHours")
            tableMapping.ColumnMappings.Add("InitialPolicy", "InitialPolicy")
            tableMapping.ColumnMappings.Add("SystemResetToZeroType", "SystemResetToZeroType")
            tableMapping.ColumnMappings.Add("EffectiveDate", "EffectiveDate")
            tableMapping.ColumnMappings.Add("HiredDate", "HiredDate")
            tableMapping.ColumnMappings.Add("LastEarnedDate", "LastEarnedDate")
            tableMapping.ColumnMappings.Add("ResetTotalDays", "ResetTotalDays")
            tableMapping.ColumnMappings.Add("ResetTotalMonth", "ResetTotalMonth")
            tableMapping.ColumnMappings.Add("LastResetDate", "LastResetDate")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(11) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicyId, TimeOffApprovalTyp"& _ 
                "eId, LastTimeOffCalculationScheduledTime, TotalYears, TotalDays, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Total"& _ 
                "Month, TotalWeeks, AccountTimeOffPolicy, MasterTimeOffPolicyId, AccountTimeOffPo"& _ 
                "licyDetailId, AccountTimeOffTypeId, SystemEarnPeriodId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      S"& _ 
                "ystemResetToZeroTypeId, ResetToHours, EarnHours, MaximumAvailable, MasterTimeOff"& _ 
                "PolicyDetailId, SystemEarnPeriod, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      I"& _ 
                "sTimeOffRequestRequired, InitialSetToHours, InitialPolicy, SystemResetToZeroType"& _ 
                ", EMailAddress, EffectiveDate, HiredDate, LastEarnedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      R"& _ 
                "esetTotalDays, ResetTotalMonth, LastResetDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOff"& _ 
                "LastSchedule"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolicyD"& _ 
                "etailId, AccountTimeOffPolicyId, AccountTimeOffType, AccountTimeOffTypeId, EMail"& _ 
                "Address, EarnHours, EffectiveDate, HiredDate, InitialPolicy, InitialSetToHours, "& _ 
                "IsTimeOffRequestRequired, LastEarnedDate, LastResetDate, LastTimeOffCalculationS"& _ 
                "cheduledTime, MasterTimeOffPolicyDetailId, MasterTimeOffPolicyId, MaximumAvailab"& _ 
                "le, ResetToHours, ResetTotalDays, ResetTotalMonth, SystemEarnPeriod, SystemEarnP"& _ 
                "eriodId, SystemResetToZeroType, SystemResetToZeroTypeId, TimeOffApprovalTypeId, "& _ 
                "TotalDays, TotalMonth, TotalWeeks, TotalYears FROM vueAccountEmployeeTimeOffLast"& _ 
                "Schedule WHERE (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolicyD"& _ 
                "etailId, AccountTimeOffPolicyId, AccountTimeOffType, AccountTimeOffTypeId, EMail"& _ 
                "Address, EarnHours, EffectiveDate, HiredDate, InitialPolicy, InitialSetToHours, "& _ 
                "IsTimeOffRequestRequired, LastEarnedDate, LastResetDate, LastTimeOffCalculationS"& _ 
                "cheduledTime, MasterTimeOffPolicyDetailId, MasterTimeOffPolicyId, MaximumAvailab"& _ 
                "le, ResetToHours, ResetTotalDays, ResetTotalMonth, SystemEarnPeriod, SystemEarnP"& _ 
                "eriodId, SystemResetToZeroType, SystemResetToZeroTypeId, TimeOffApprovalTypeId, "& _ 
                "TotalDays, TotalMonth, TotalWeeks, TotalYears FROM vueAccountEmployeeTimeOffLast"& _ 
                "Schedule WHERE (AccountTimeOffPolicyId IS NOT NULL) AND (SystemEarnPeriodId IS N"& _ 
                "OT NULL) AND (LastEarnedDate IS NULL) and  (SystemEarnPeriodId <> '294ecfd4-52bb"& _ 
                "-44f1-bfe1-6e2429bba0e1')  "
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Accou"& _ 
                "ntTimeOffPolicyId IS NOT NULL) AND (SystemEarnPeriodId IS NOT NULL) AND (LastEar"& _ 
                "nedDate IS NULL) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (SystemEarnPeriodId = '294ecfd4-52bb-44f1-bf"& _ 
                "e1-6e2429bba0e1') AND (DAY(HiredDate) <= DAY(GETDATE())) AND (MONTH(HiredDate) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                " <= MONTH(GETDATE()))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Accou"& _ 
                "ntTimeOffPolicyId IS NOT NULL) AND (SystemResetToZeroTypeId IS NOT NULL) AND (La"& _ 
                "stResetDate IS NULL)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolicyD"& _ 
                "etailId, AccountTimeOffPolicyId, AccountTimeOffType, AccountTimeOffTypeId, EMail"& _ 
                "Address, EarnHours, EffectiveDate, HiredDate, InitialPolicy, InitialSetToHours, "& _ 
                "IsTimeOffRequestRequired, LastEarnedDate, LastResetDate, LastTimeOffCalculationS"& _ 
                "cheduledTime, MasterTimeOffPolicyDetailId, MasterTimeOffPolicyId, MaximumAvailab"& _ 
                "le, ResetToHours, ResetTotalDays, ResetTotalMonth, SystemEarnPeriod, SystemEarnP"& _ 
                "eriodId, SystemResetToZeroType, SystemResetToZeroTypeId, TimeOffApprovalTypeId, "& _ 
                "TotalDays, TotalMonth, TotalWeeks, TotalYears FROM vueAccountEmployeeTimeOffLast"& _ 
                "Schedule WHERE (SystemEarnPeriodId = '564f54f2-3d71-46e8-8c99-f07c8aa65dc0') AND"& _ 
                " (TotalMonth >= 1)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolicyD"& _ 
                "etailId, AccountTimeOffPolicyId, AccountTimeOffType, AccountTimeOffTypeId, EMail"& _ 
                "Address, EarnHours, EffectiveDate, HiredDate, InitialPolicy, InitialSetToHours, "& _ 
                "IsTimeOffRequestRequired, LastEarnedDate, LastResetDate, LastTimeOffCalculationS"& _ 
                "cheduledTime, MasterTimeOffPolicyDetailId, MasterTimeOffPolicyId, MaximumAvailab"& _ 
                "le, ResetToHours, ResetTotalDays, ResetTotalMonth, SystemEarnPeriod, SystemEarnP"& _ 
                "eriodId, SystemResetToZeroType, SystemResetToZeroTypeId, TimeOffApprovalTypeId, "& _ 
                "TotalDays, TotalMonth, TotalWeeks, TotalYears FROM vueAccountEmployeeTimeOffLast"& _ 
                "Schedule WHERE (SystemEarnPeriodId = '2986af3c-cd0b-475a-ae46-5aaaa17c7fb7') AND"& _ 
                " (TotalDays >= 7)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mEarnPeriodId = '86c995dc-262e-4585-ba1c-e7505bee647a') AND (TotalDays > 365)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mEarnPeriodId = '294ecfd4-52bb-44f1-bfe1-6e2429bba0e1') AND (DAY(HiredDate) = DA"& _ 
                "Y(GETDATE())) AND (MONTH(HiredDate) = MONTH(GETDATE()))"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mResetToZeroTypeId = 'd13503a1-0719-41a2-b0e7-022979027d87') AND (ResetTotalMont"& _ 
                "h >= 1)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mResetToZeroTypeId = '454e189f-4a08-4a8d-8171-3eba51689a36') AND (ResetTotalDays "& _ 
                "> 365)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT     AccountEmployeeId, AccountId, AccountTimeOffPolicy, AccountTimeOffPolic"& _ 
                "yDetailId, AccountTimeOffPolicyId, AccountTimeOffType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Accou"& _ 
                "ntTimeOffTypeId, EMailAddress, EarnHours, EffectiveDate, HiredDate, InitialPolic"& _ 
                "y, InitialSetToHours, IsTimeOffRequestRequired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LastEarnedDate, LastResetDa"& _ 
                "te, LastTimeOffCalculationScheduledTime, MasterTimeOffPolicyDetailId, MasterTime"& _ 
                "OffPolicyId, MaximumAvailable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ResetToHours, ResetTotalDays, ResetT"& _ 
                "otalMonth, SystemEarnPeriod, SystemEarnPeriodId, SystemResetToZeroType, SystemRe"& _ 
                "setToZeroTypeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TimeOffApprovalTypeId, TotalDays, TotalMonth, TotalWee"& _ 
                "ks, TotalYears"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountEmployeeTimeOffLastSchedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mResetToZeroTypeId = 'a356efbf-340f-4ab9-8fde-0344a8e4cb3d')  AND (DAY(HiredDate"& _ 
                ") = DAY(GETDATE())) AND (MONTH(HiredDate) = MONTH(GETDATE()))"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountEmployeeId(ByVal AccountEmployeeId As Integer) As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLastEarnedDateIsNull() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLastEarnedDateIsNullAndForAnniversaryEarned() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLastResetDateIsNull() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForEachMonth() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForEachWeek() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForEachYear() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForEachYearAnniversaryDay() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForResetEveryMonth() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForResetEveryYear() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForResetEveryYearAnniversary() As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Dim dataTable As AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable = New AccountEmployeeTimeOff.vueAccountEmployeeTimeOffLastScheduleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
