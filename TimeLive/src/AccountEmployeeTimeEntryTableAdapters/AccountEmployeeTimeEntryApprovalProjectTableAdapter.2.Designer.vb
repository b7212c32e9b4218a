Namespace AccountEmployeeTimeEntryTableAdapters
    
    Partial Public Class AccountEmployeeTimeEntryApprovalProjectTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetApprovedTimeEntryApprovalProject(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByAccountEmployeeTimeEntryApprovalProjectId(ByVal AccountEmployeeTimeEntryApprovalProjectId As System.Guid) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByAccountEmployeeTimeEntryPeriodId(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByTimeEntryPeriodIdAndAccountProjectId(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountProjectId As Integer) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountProjectId,Integer)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetInApprovalTimeEntryApprovalProject(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetRejectedTimeEntryApprovalProject(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetSubmittedTimeEntryApprovalProject(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable = New AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As AccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As AccountEmployeeTimeEntry) As Integer
            Return Me.Adapter.Update(dataSet, "AccountEmployeeTimeEntryApprovalProject")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_AccountEmployeeTimeEntryApprovalProjectId As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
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
        Public Overridable Overloads Function Insert( _
                    ByVal AccountEmployeeTimeEntryApprovalProjectId As System.Guid,  _
                    ByVal AccountEmployeeTimeEntryPeriodId As System.Guid,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal Approved As Boolean,  _
                    ByVal ApprovedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal InApproval As Boolean,  _
                    ByVal IsRejected As Boolean,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Submitted As Boolean,  _
                    ByVal TimeEntryAccountEmployeeId As Integer,  _
                    ByVal IsEmailSend As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(AccountProjectId,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Approved,Boolean)
            If (ApprovedByEmployeeId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ApprovedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CreatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(InApproval,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(IsRejected,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ModifiedByEmployeeId,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ModifiedOn,Date)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Rejected,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Submitted,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(TimeEntryAccountEmployeeId,Integer)
            If (IsEmailSend.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(IsEmailSend.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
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
        Public Overridable Overloads Function Update( _
                    ByVal AccountEmployeeTimeEntryApprovalProjectId As System.Guid,  _
                    ByVal AccountEmployeeTimeEntryPeriodId As System.Guid,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal Approved As Boolean,  _
                    ByVal ApprovedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal InApproval As Boolean,  _
                    ByVal IsRejected As Boolean,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Submitted As Boolean,  _
                    ByVal TimeEntryAccountEmployeeId As Integer,  _
                    ByVal IsEmailSend As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AccountEmployeeTimeEntryApprovalProjectId As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AccountProjectId,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Approved,Boolean)
            If (ApprovedByEmployeeId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ApprovedByEmployeeId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CreatedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(InApproval,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IsRejected,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ModifiedByEmployeeId,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ModifiedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Rejected,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Submitted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TimeEntryAccountEmployeeId,Integer)
            If (IsEmailSend.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(IsEmailSend.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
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
        Public Overridable Overloads Function Update( _
                    ByVal AccountEmployeeTimeEntryPeriodId As System.Guid,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal Approved As Boolean,  _
                    ByVal ApprovedByEmployeeId As Global.System.Nullable(Of Integer),  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal InApproval As Boolean,  _
                    ByVal IsRejected As Boolean,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Submitted As Boolean,  _
                    ByVal TimeEntryAccountEmployeeId As Integer,  _
                    ByVal IsEmailSend As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AccountEmployeeTimeEntryApprovalProjectId As System.Guid) As Integer
            Return Me.Update(Original_AccountEmployeeTimeEntryApprovalProjectId, AccountEmployeeTimeEntryPeriodId, AccountProjectId, Approved, ApprovedByEmployeeId, CreatedByEmployeeId, CreatedOn, InApproval, IsRejected, ModifiedByEmployeeId, ModifiedOn, Rejected, Submitted, TimeEntryAccountEmployeeId, IsEmailSend, Original_AccountEmployeeTimeEntryApprovalProjectId)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function DeleteAccountEmployeeTimeEntryApprovalProjectByPeriodId(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function DeleteApprovalProjectByPeriodIdAndProjectId(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountProjectId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(1).Value = CType(AccountProjectId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function DeleteApprovalProjectIfNotExist(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function GetApprovalProjectIdByPeriodIdAndProjectId(ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal AccountProjectId As Integer) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(1).Value = CType(AccountProjectId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function GetApprovedApprovalProjectByApprovalProjectId(ByVal AccountEmployeeTimeEntryApprovalProjectId As System.Guid) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(AccountEmployeeTimeEntryApprovalProjectId,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function UpdateApprovedInEmployeeManagerApprovalProject(ByVal Approved As Boolean, ByVal Rejected As Boolean, ByVal ModifiedOn As Date, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(13)
            command.Parameters(0).Value = CType(Approved,Boolean)
            command.Parameters(1).Value = CType(Rejected,Boolean)
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(3).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            command.Parameters(4).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(5).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(6).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(7).Value = CType(TimeEntryAccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function UpdateApprovedInProjectManagerApprovalProject(ByVal Approved As Boolean, ByVal Rejected As Boolean, ByVal ModifiedOn As Date, ByVal AccountEmployeeId As Global.System.Nullable(Of Integer), ByVal AccountEmployeeTimeEntryPeriodId As System.Guid, ByVal TimeEntryStartDate As Date, ByVal TimeEntryEndDate As Date, ByVal TimeEntryAccountEmployeeId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(14)
            command.Parameters(0).Value = CType(Approved,Boolean)
            command.Parameters(1).Value = CType(Rejected,Boolean)
            command.Parameters(2).Value = CType(ModifiedOn,Date)
            If (AccountEmployeeId.HasValue = true) Then
                command.Parameters(3).Value = CType(AccountEmployeeId.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            command.Parameters(4).Value = CType(AccountEmployeeTimeEntryPeriodId,System.Guid)
            command.Parameters(5).Value = CType(TimeEntryStartDate,Date)
            command.Parameters(6).Value = CType(TimeEntryEndDate,Date)
            command.Parameters(7).Value = CType(TimeEntryAccountEmployeeId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
