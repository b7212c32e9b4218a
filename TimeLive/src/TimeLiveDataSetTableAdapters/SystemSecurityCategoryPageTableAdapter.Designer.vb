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
    Public Class SystemSecurityCategoryPageTableAdapter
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
            tableMapping.DataSetTable = "SystemSecurityCategoryPage"
            tableMapping.ColumnMappings.Add("SystemSecurityCategoryPageId", "SystemSecurityCategoryPageId")
            tableMapping.ColumnMappings.Add("SystemSecurityCategoryId", "SystemSecurityCategoryId")
            tableMapping.ColumnMappings.Add("SequenceNumber", "SequenceNumber")
            tableMapping.ColumnMappings.Add("Folder", "Folder")
            tableMapping.ColumnMappings.Add("SystemCategoryPage", "SystemCategoryPage")
            tableMapping.ColumnMappings.Add("SystemCategoryPageDescription", "SystemCategoryPageDescription")
            tableMapping.ColumnMappings.Add("ParentSystemSecurityCateogoryPageId", "ParentSystemSecurityCateogoryPageId")
            tableMapping.ColumnMappings.Add("IsSiteMapPage", "IsSiteMapPage")
            tableMapping.ColumnMappings.Add("IsCustomizeable", "IsCustomizeable")
            tableMapping.ColumnMappings.Add("IsAllowAdd", "IsAllowAdd")
            tableMapping.ColumnMappings.Add("IsAllowEdit", "IsAllowEdit")
            tableMapping.ColumnMappings.Add("IsAllowDelete", "IsAllowDelete")
            tableMapping.ColumnMappings.Add("IsAllowList", "IsAllowList")
            tableMapping.ColumnMappings.Add("IsShowDataOptions", "IsShowDataOptions")
            tableMapping.ColumnMappings.Add("IsShowTillOptions", "IsShowTillOptions")
            tableMapping.ColumnMappings.Add("IsSystemPage", "IsSystemPage")
            tableMapping.ColumnMappings.Add("NotShowInStartupPage", "NotShowInStartupPage")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SystemSecurityCategoryPage] WHERE (([SystemSecurityCategoryPageId] ="& _ 
                " @Original_SystemSecurityCategoryPageId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SystemSecurityCategoryPageId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryPageId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SystemSecurityCategoryPage] ([SystemSecurityCategoryPageId], [System"& _ 
                "SecurityCategoryId], [SequenceNumber], [Folder], [SystemCategoryPage], [SystemC"& _ 
                "ategoryPageDescription], [ParentSystemSecurityCateogoryPageId], [IsSiteMapPage],"& _ 
                " [IsCustomizeable], [IsAllowAdd], [IsAllowEdit], [IsAllowDelete], [IsAllowList],"& _ 
                " [IsShowDataOptions], [IsShowTillOptions], [IsSystemPage], [NotShowInStartupPage"& _ 
                "]) VALUES (@SystemSecurityCategoryPageId, @SystemSecurityCategoryId, @SequenceNu"& _ 
                "mber, @Folder, @SystemCategoryPage, @SystemCategoryPageDescription, @ParentSyste"& _ 
                "mSecurityCateogoryPageId, @IsSiteMapPage, @IsCustomizeable, @IsAllowAdd, @IsAllo"& _ 
                "wEdit, @IsAllowDelete, @IsAllowList, @IsShowDataOptions, @IsShowTillOptions, @Is"& _ 
                "SystemPage, @NotShowInStartupPage)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemSecurityCategoryPageId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryPageId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemSecurityCategoryId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SequenceNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SequenceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Folder", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemCategoryPage", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemCategoryPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemCategoryPageDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemCategoryPageDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentSystemSecurityCateogoryPageId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentSystemSecurityCateogoryPageId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSiteMapPage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSiteMapPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCustomizeable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCustomizeable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowAdd", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowAdd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowEdit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowEdit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowDelete", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowDelete", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowList", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsShowDataOptions", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsShowDataOptions", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsShowTillOptions", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsShowTillOptions", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSystemPage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSystemPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotShowInStartupPage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotShowInStartupPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SystemSecurityCategoryPage] SET [SystemSecurityCategoryPageId] = @SystemS"& _ 
                "ecurityCategoryPageId, [SystemSecurityCategoryId] = @SystemSecurityCategoryId, "& _ 
                "[SequenceNumber] = @SequenceNumber, [Folder] = @Folder, [SystemCategoryPage] = @"& _ 
                "SystemCategoryPage, [SystemCategoryPageDescription] = @SystemCategoryPageDescrip"& _ 
                "tion, [ParentSystemSecurityCateogoryPageId] = @ParentSystemSecurityCateogoryPage"& _ 
                "Id, [IsSiteMapPage] = @IsSiteMapPage, [IsCustomizeable] = @IsCustomizeable, [IsA"& _ 
                "llowAdd] = @IsAllowAdd, [IsAllowEdit] = @IsAllowEdit, [IsAllowDelete] = @IsAllow"& _ 
                "Delete, [IsAllowList] = @IsAllowList, [IsShowDataOptions] = @IsShowDataOptions, "& _ 
                "[IsShowTillOptions] = @IsShowTillOptions, [IsSystemPage] = @IsSystemPage, [NotSh"& _ 
                "owInStartupPage] = @NotShowInStartupPage WHERE (([SystemSecurityCategoryPageId] "& _ 
                "= @Original_SystemSecurityCategoryPageId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemSecurityCategoryPageId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryPageId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemSecurityCategoryId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SequenceNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SequenceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Folder", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemCategoryPage", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemCategoryPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemCategoryPageDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemCategoryPageDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentSystemSecurityCateogoryPageId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentSystemSecurityCateogoryPageId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSiteMapPage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSiteMapPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCustomizeable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCustomizeable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowAdd", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowAdd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowEdit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowEdit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowDelete", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowDelete", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsAllowList", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAllowList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsShowDataOptions", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsShowDataOptions", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsShowTillOptions", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsShowTillOptions", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSystemPage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSystemPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotShowInStartupPage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotShowInStartupPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SystemSecurityCategoryPageId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryPageId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     SystemSecurityCategoryPageId, SystemSecurityCategoryId, SequenceNumbe"& _ 
                "r, Folder, SystemCategoryPage, SystemCategoryPageDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ParentSystemSecurityCateogoryPageId, IsSi"& _ 
                "teMapPage, IsCustomizeable, IsAllowAdd, IsAllowEdit, IsAllowDelete, IsAllowList,"& _ 
                " IsShowDataOptions, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsShowTillOptions, IsSystemPage, NotShowI"& _ 
                "nStartupPage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         SystemSecurityCategoryPage"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     SystemSecurityCategoryPageId, SystemSecurityCategoryId, SequenceNumbe"& _ 
                "r, Folder, SystemCategoryPage, SystemCategoryPageDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ParentSystemSecurityCateogoryPageId, IsSi"& _ 
                "teMapPage, IsCustomizeable, IsAllowAdd, IsAllowEdit, IsAllowDelete, IsAllowList,"& _ 
                " IsShowDataOptions, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsShowTillOptions, IsSystemPage, NotShowI"& _ 
                "nStartupPage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         SystemSecurityCategoryPage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                "     (IsSiteMapPage = @IsSiteMapPage) And (NotShowInStartupPage Is NULL Or N"& _ 
                "otShowInStartupPage = 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY SystemCategoryPageDescription"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSiteMapPage", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSiteMapPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Folder, IsAllowAdd, IsAllowDelete, IsAllowEdit, IsAllowList, IsCustom"& _ 
                "izeable, IsShowDataOptions, IsShowTillOptions, IsSiteMapPage, IsSystemPage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ParentSy"& _ 
                "stemSecurityCateogoryPageId, SequenceNumber, SystemCategoryPage, SystemCategoryP"& _ 
                "ageDescription, SystemSecurityCategoryId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPageId, NotSh"& _ 
                "owInStartupPage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         SystemSecurityCategoryPage"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                "     (SystemSecurityCategoryPageId = @SystemSecurityCategoryPageId)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemSecurityCategoryPageId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemSecurityCategoryPageId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TimeLiveDataSet.SystemSecurityCategoryPageDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TimeLiveDataSet.SystemSecurityCategoryPageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TimeLiveDataSet.SystemSecurityCategoryPageDataTable = New TimeLiveDataSet.SystemSecurityCategoryPageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByIsSiteMapPage(ByVal IsSiteMapPage As Global.System.Nullable(Of Boolean)) As TimeLiveDataSet.SystemSecurityCategoryPageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (IsSiteMapPage.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IsSiteMapPage.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As TimeLiveDataSet.SystemSecurityCategoryPageDataTable = New TimeLiveDataSet.SystemSecurityCategoryPageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetSystemSecurityCategoryPageBySystemSecurityCategoryPageId(ByVal SystemSecurityCategoryPageId As Integer) As TimeLiveDataSet.SystemSecurityCategoryPageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemSecurityCategoryPageId,Integer)
            Dim dataTable As TimeLiveDataSet.SystemSecurityCategoryPageDataTable = New TimeLiveDataSet.SystemSecurityCategoryPageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TimeLiveDataSet.SystemSecurityCategoryPageDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TimeLiveDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SystemSecurityCategoryPage")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_SystemSecurityCategoryPageId As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_SystemSecurityCategoryPageId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SystemSecurityCategoryPageId As Integer, ByVal SystemSecurityCategoryId As Integer, ByVal SequenceNumber As String, ByVal Folder As String, ByVal SystemCategoryPage As String, ByVal SystemCategoryPageDescription As String, ByVal ParentSystemSecurityCateogoryPageId As Global.System.Nullable(Of Integer), ByVal IsSiteMapPage As Global.System.Nullable(Of Boolean), ByVal IsCustomizeable As Global.System.Nullable(Of Boolean), ByVal IsAllowAdd As Global.System.Nullable(Of Boolean), ByVal IsAllowEdit As Global.System.Nullable(Of Boolean), ByVal IsAllowDelete As Global.System.Nullable(Of Boolean), ByVal IsAllowList As Global.System.Nullable(Of Boolean), ByVal IsShowDataOptions As Global.System.Nullable(Of Boolean), ByVal IsShowTillOptions As Global.System.Nullable(Of Boolean), ByVal IsSystemPage As Global.System.Nullable(Of Boolean), ByVal NotShowInStartupPage As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SystemSecurityCategoryPageId,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(SystemSecurityCategoryId,Integer)
            If (SequenceNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SequenceNumber,String)
            End If
            If (Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Folder")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Folder,String)
            End If
            If (SystemCategoryPage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SystemCategoryPage,String)
            End If
            If (SystemCategoryPageDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SystemCategoryPageDescription,String)
            End If
            If (ParentSystemSecurityCateogoryPageId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ParentSystemSecurityCateogoryPageId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IsSiteMapPage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IsSiteMapPage.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IsCustomizeable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IsCustomizeable.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IsAllowAdd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IsAllowAdd.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IsAllowEdit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IsAllowEdit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IsAllowDelete.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IsAllowDelete.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IsAllowList.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(IsAllowList.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IsShowDataOptions.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(IsShowDataOptions.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (IsShowTillOptions.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(IsShowTillOptions.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IsSystemPage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IsSystemPage.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (NotShowInStartupPage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(NotShowInStartupPage.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SystemSecurityCategoryPageId As Integer, ByVal SystemSecurityCategoryId As Integer, ByVal SequenceNumber As String, ByVal Folder As String, ByVal SystemCategoryPage As String, ByVal SystemCategoryPageDescription As String, ByVal ParentSystemSecurityCateogoryPageId As Global.System.Nullable(Of Integer), ByVal IsSiteMapPage As Global.System.Nullable(Of Boolean), ByVal IsCustomizeable As Global.System.Nullable(Of Boolean), ByVal IsAllowAdd As Global.System.Nullable(Of Boolean), ByVal IsAllowEdit As Global.System.Nullable(Of Boolean), ByVal IsAllowDelete As Global.System.Nullable(Of Boolean), ByVal IsAllowList As Global.System.Nullable(Of Boolean), ByVal IsShowDataOptions As Global.System.Nullable(Of Boolean), ByVal IsShowTillOptions As Global.System.Nullable(Of Boolean), ByVal IsSystemPage As Global.System.Nullable(Of Boolean), ByVal NotShowInStartupPage As Global.System.Nullable(Of Boolean), ByVal Original_SystemSecurityCategoryPageId As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SystemSecurityCategoryPageId,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SystemSecurityCategoryId,Integer)
            If (SequenceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SequenceNumber,String)
            End If
            If (Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Folder,String)
            End If
            If (SystemCategoryPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SystemCategoryPage,String)
            End If
            If (SystemCategoryPageDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SystemCategoryPageDescription,String)
            End If
            If (ParentSystemSecurityCateogoryPageId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ParentSystemSecurityCateogoryPageId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IsSiteMapPage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IsSiteMapPage.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IsCustomizeable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IsCustomizeable.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IsAllowAdd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IsAllowAdd.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IsAllowEdit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IsAllowEdit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IsAllowDelete.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IsAllowDelete.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IsAllowList.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IsAllowList.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IsShowDataOptions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IsShowDataOptions.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (IsShowTillOptions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(IsShowTillOptions.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IsSystemPage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IsSystemPage.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (NotShowInStartupPage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(NotShowInStartupPage.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_SystemSecurityCategoryPageId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SystemSecurityCategoryId As Integer, ByVal SequenceNumber As String, ByVal Folder As String, ByVal SystemCategoryPage As String, ByVal SystemCategoryPageDescription As String, ByVal ParentSystemSecurityCateogoryPageId As Global.System.Nullable(Of Integer), ByVal IsSiteMapPage As Global.System.Nullable(Of Boolean), ByVal IsCustomizeable As Global.System.Nullable(Of Boolean), ByVal IsAllowAdd As Global.System.Nullable(Of Boolean), ByVal IsAllowEdit As Global.System.Nullable(Of Boolean), ByVal IsAllowDelete As Global.System.Nullable(Of Boolean), ByVal IsAllowList As Global.System.Nullable(Of Boolean), ByVal IsShowDataOptions As Global.System.Nullable(Of Boolean), ByVal IsShowTillOptions As Global.System.Nullable(Of Boolean), ByVal IsSystemPage As Global.System.Nullable(Of Boolean), ByVal NotShowInStartupPage As Global.System.Nullable(Of Boolean), ByVal Original_SystemSecurityCategoryPageId As Integer) As Integer
            Return Me.Update(Original_SystemSecurityCategoryPageId, SystemSecurityCategoryId, SequenceNumber, Folder, SystemCategoryPage, SystemCategoryPageDescription, ParentSystemSecurityCateogoryPageId, IsSiteMapPage, IsCustomizeable, IsAllowAdd, IsAllowEdit, IsAllowDelete, IsAllowList, IsShowDataOptions, IsShowTillOptions, IsSystemPage, NotShowInStartupPage, Original_SystemSecurityCategoryPageId)
        End Function
    End Class
    
End Namespace
