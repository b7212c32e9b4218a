Namespace AccountEmployeeChartTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class VueAccountEmployeeChartTableAdapter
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
            tableMapping.DataSetTable = "VueAccountEmployeeChart"
            tableMapping.ColumnMappings.Add("SystemChartTypeName", "SystemChartTypeName")
            tableMapping.ColumnMappings.Add("SystemChartName", "SystemChartName")
            tableMapping.ColumnMappings.Add("AccountChartId", "AccountChartId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("SystemChartId", "SystemChartId")
            tableMapping.ColumnMappings.Add("IsCollectPieSlices", "IsCollectPieSlices")
            tableMapping.ColumnMappings.Add("CollectedThreshold", "CollectedThreshold")
            tableMapping.ColumnMappings.Add("CollectedColor", "CollectedColor")
            tableMapping.ColumnMappings.Add("CollectedLabel", "CollectedLabel")
            tableMapping.ColumnMappings.Add("CollectedLegendText", "CollectedLegendText")
            tableMapping.ColumnMappings.Add("IsShowExploded", "IsShowExploded")
            tableMapping.ColumnMappings.Add("SystemChartTypeId", "SystemChartTypeId")
            tableMapping.ColumnMappings.Add("LabelStyle", "LabelStyle")
            tableMapping.ColumnMappings.Add("DrawingStyle", "DrawingStyle")
            tableMapping.ColumnMappings.Add("DoughnutRadius", "DoughnutRadius")
            tableMapping.ColumnMappings.Add("IsShowLegend", "IsShowLegend")
            tableMapping.ColumnMappings.Add("AccountChartName", "AccountChartName")
            tableMapping.ColumnMappings.Add("IsShowas3D", "IsShowas3D")
            tableMapping.ColumnMappings.Add("PointWidth", "PointWidth")
            tableMapping.ColumnMappings.Add("RotationAngle", "RotationAngle")
            tableMapping.ColumnMappings.Add("PointsGap", "PointsGap")
            tableMapping.ColumnMappings.Add("MinPointHeight", "MinPointHeight")
            tableMapping.ColumnMappings.Add("LabelsPlacement", "LabelsPlacement")
            tableMapping.ColumnMappings.Add("StandardPalette", "StandardPalette")
            tableMapping.ColumnMappings.Add("CustomPalette", "CustomPalette")
            tableMapping.ColumnMappings.Add("IsHideSupplementalChart", "IsHideSupplementalChart")
            tableMapping.ColumnMappings.Add("CollectedPercentage", "CollectedPercentage")
            tableMapping.ColumnMappings.Add("SupplementalChartSize", "SupplementalChartSize")
            tableMapping.ColumnMappings.Add("IsCollectSmallSegments", "IsCollectSmallSegments")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     SystemChartTypeName, SystemChartName, AccountChartId, AccountId, AccountE"& _ 
                "mployeeId, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemChartId, IsCollectPieSlices, CollectedThreshold, Co"& _ 
                "llectedColor, CollectedLabel, CollectedLegendText, IsShowExploded, SystemChartT"& _ 
                "ypeId, LabelStyle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      DrawingStyle, DoughnutRadius, IsShowLegend, Account"& _ 
                "ChartName, IsShowas3D, PointWidth, RotationAngle, PointsGap, MinPointHeight, Lab"& _ 
                "elsPlacement, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StandardPalette, CustomPalette, IsHideSupplementalCha"& _ 
                "rt, CollectedPercentage, SupplementalChartSize, IsCollectSmallSegments"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         VueAccountEmployeeChart"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountChartId, AccountChartName, AccountEmployeeId, AccountId, Collected"& _ 
                "Color, CollectedLabel, CollectedLegendText, CollectedPercentage, CollectedThresh"& _ 
                "old, CreatedByEmployeeId, CreatedOn, CustomPalette, DoughnutRadius, DrawingStyle"& _ 
                ", IsCollectPieSlices, IsCollectSmallSegments, IsHideSupplementalChart, IsShowExp"& _ 
                "loded, IsShowLegend, IsShowas3D, LabelStyle, LabelsPlacement, MinPointHeight, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PointWidth, PointsGap, RotationAngle, StandardPa"& _ 
                "lette, SupplementalChartSize, SystemChartId, SystemChartName, SystemChartTypeId,"& _ 
                " SystemChartTypeName FROM VueAccountEmployeeChart WHERE (AccountId = @AccountId)"& _ 
                " AND (AccountEmployeeId = @AccountEmployeeId) AND (SystemChartId = @SystemChartI"& _ 
                "d)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemChartId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemChartId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     SystemChartTypeName, SystemChartName, AccountChartId, AccountId, AccountE"& _ 
                "mployeeId, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemChartId, IsCollectPieSlices, CollectedThreshold, Co"& _ 
                "llectedColor, CollectedLabel, CollectedLegendText, IsShowExploded, SystemChartT"& _ 
                "ypeId, LabelStyle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      DrawingStyle, DoughnutRadius, IsShowLegend, Account"& _ 
                "ChartName, IsShowas3D, PointWidth, RotationAngle, PointsGap, MinPointHeight, Lab"& _ 
                "elsPlacement, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StandardPalette, CustomPalette, IsHideSupplementalCha"& _ 
                "rt, CollectedPercentage, SupplementalChartSize, IsCollectSmallSegments"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         VueAccountEmployeeChart"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (A"& _ 
                "ccountId = @AccountId) AND (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountChartId, AccountChartName, AccountEmployeeId, AccountId, Collected"& _ 
                "Color, CollectedLabel, CollectedLegendText, CollectedPercentage, CollectedThresh"& _ 
                "old, CreatedByEmployeeId, CreatedOn, CustomPalette, DoughnutRadius, DrawingStyle"& _ 
                ", IsCollectPieSlices, IsCollectSmallSegments, IsHideSupplementalChart, IsShowExp"& _ 
                "loded, IsShowLegend, IsShowas3D, LabelStyle, LabelsPlacement, MinPointHeight, Mo"& _ 
                "difiedByEmployeeId, ModifiedOn, PointWidth, PointsGap, RotationAngle, StandardPa"& _ 
                "lette, SupplementalChartSize, SystemChartId, SystemChartName, SystemChartTypeId,"& _ 
                " SystemChartTypeName FROM VueAccountEmployeeChart WHERE (AccountChartId = @Accou"& _ 
                "ntChartId) AND (AccountId = @AccountId)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountChartId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountChartId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetVueAccountEmployeeChart() As AccountEmployeeChart.VueAccountEmployeeChartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeChart.VueAccountEmployeeChartDataTable = New AccountEmployeeChart.VueAccountEmployeeChartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdAccountEmployeeIdAndSystemChartId(ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer, ByVal SystemChartId As System.Guid) As AccountEmployeeChart.VueAccountEmployeeChartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(SystemChartId,System.Guid)
            Dim dataTable As AccountEmployeeChart.VueAccountEmployeeChartDataTable = New AccountEmployeeChart.VueAccountEmployeeChartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAccountIdAndAccountEmployeeId(ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer) As AccountEmployeeChart.VueAccountEmployeeChartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountEmployeeChart.VueAccountEmployeeChartDataTable = New AccountEmployeeChart.VueAccountEmployeeChartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetVueByAccountChartId(ByVal AccountChartId As System.Guid, ByVal AccountId As Integer) As AccountEmployeeChart.VueAccountEmployeeChartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountChartId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountId,Integer)
            Dim dataTable As AccountEmployeeChart.VueAccountEmployeeChartDataTable = New AccountEmployeeChart.VueAccountEmployeeChartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
