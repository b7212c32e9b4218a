' Exposes one row of the AccountEmployeeCharts table as typed properties over an untyped DataRow.
' Each getter indexes the row by a column object taken from the owning table and casts the stored
' object to the property's type. Each setter writes the value back through the same indexer. The
' only shared state is the reference to that table, which every accessor dereferences, so it must
' be set before any member is used. Identifier columns are cast bare, while the audit and
' chart-option columns catch the InvalidCastException that a DBNull cell produces and rethrow it
' as a StrongTypingException. Callers avoid that exception by checking the matching Is...Null
' function first, and clear a value with the matching Set...Null method.
Partial Public Class AccountEmployeeChart
    Inherits Global.System.Data.DataSet

    Partial Public Class AccountEmployeeChartsRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, which supplies the DataColumn objects used as indexer keys by every
        ''' property and every null helper below. If it is Nothing, each accessor fails with a
        ''' NullReferenceException before the row is touched.
        ''' </summary>
        Private tableAccountEmployeeCharts As AccountEmployeeChartsDataTable

        ''' <summary>
        ''' The debugger attribute marks these accessors as non-user code, so debuggers that honor
        ''' it step over them, and a failure surfaces at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemChartTypeId() As Guid
            Get
                ' There is no Try here. If the cell holds DBNull, the cast throws a plain
                ' InvalidCastException rather than a StrongTypingException, so this value is
                ' expected to be present whenever it is read.
                Return CType(Me(Me.tableAccountEmployeeCharts.SystemChartTypeIdColumn), Guid)
            End Get
            Set(value As Guid)
                ' Writes through the DataRow indexer, so the usual DataRow rules apply: an
                ' attached Unchanged row becomes Modified, and inside BeginEdit the value goes to
                ' the proposed version until EndEdit.
                Me(Me.tableAccountEmployeeCharts.SystemChartTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountId() As Integer
            Get
                ' CType from Object uses the Visual Basic conversion routines, which reject DBNull
                ' with InvalidCastException. This getter lets that exception escape unwrapped,
                ' like SystemChartTypeId.
                Return CType(Me(Me.tableAccountEmployeeCharts.AccountIdColumn), Integer)
            End Get
            Set(value As Integer)
                ' Takes a non-nullable Integer, so this setter can never write DBNull into the
                ' cell.
                Me(Me.tableAccountEmployeeCharts.AccountIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountEmployeeId() As Integer
            Get
                ' Uses the same bare cast as AccountId, so a DBNull cell surfaces as an unwrapped
                ' InvalidCastException rather than a column-named error.
                Return CType(Me(Me.tableAccountEmployeeCharts.AccountEmployeeIdColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.AccountEmployeeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CreatedOn() As Date
            Get
                ' The Try covers only the cast. Other DataRow failures, such as reading the
                ' current value of a deleted row, raise their own exceptions and pass through
                ' unchanged.
                Try
                    Return CType(Me(Me.tableAccountEmployeeCharts.CreatedOnColumn), Date)
                Catch e As InvalidCastException
                    ' Wraps the cast failure so the caller learns which column was null, and keeps
                    ' the original exception as InnerException. Example: when the CreatedOn cell
                    ' is DBNull, IsCreatedOnNull() returns True and reading this property throws
                    ' this exception instead of returning a default Date.
                    Throw New StrongTypingException("The value for column 'CreatedOn' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' Date is a value type, so this setter cannot store null. SetCreatedOnNull is the
                ' way to clear the cell.
                Me(Me.tableAccountEmployeeCharts.CreatedOnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Try
                    ' Same guarded pattern as CreatedOn, applied to an Integer column. A DBNull
                    ' cell is not read as 0.
                    Return CType(Me(Me.tableAccountEmployeeCharts.CreatedByEmployeeIdColumn), Integer)
                Catch e As InvalidCastException
                    ' The two literals concatenate to "DBNull.", so splitting the message across
                    ' lines does not change its text.
                    Throw New StrongTypingException("The value for column 'CreatedByEmployeeId' in table 'AccountEmployeeCharts' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.CreatedByEmployeeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ModifiedOn() As Date
            Get
                Try
                    ' Guarded like CreatedOn. Callers that may meet an unmodified row can call
                    ' IsModifiedOnNull first, for example to show a blank instead of catching the
                    ' exception.
                    Return CType(Me(Me.tableAccountEmployeeCharts.ModifiedOnColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ModifiedOn' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' A Date is always stored. Clearing the modification time back to DBNull goes
                ' through SetModifiedOnNull.
                Me(Me.tableAccountEmployeeCharts.ModifiedOnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try
                    ' A DBNull cell here means no modifying employee is recorded. The getter does
                    ' not return a sentinel for that case; it throws.
                    Return CType(Me(Me.tableAccountEmployeeCharts.ModifiedByEmployeeIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'AccountEmployeeCharts' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As Integer)
                ' Takes a plain Integer, so 0 is stored as 0 and is distinct from a null cell.
                Me(Me.tableAccountEmployeeCharts.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemChartId() As Guid
            Get
                ' Like SystemChartTypeId, this value is read without a guard, so a DBNull Guid
                ' cell throws InvalidCastException directly from the unboxing cast.
                Return CType(Me(Me.tableAccountEmployeeCharts.SystemChartIdColumn), Guid)
            End Get
            Set(value As Guid)
                Me(Me.tableAccountEmployeeCharts.SystemChartIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsCollectPieSlices() As Boolean
            Get
                Try
                    ' DBNull is not treated as False. The getter throws, so three-state handling
                    ' (True, False, unset) needs IsIsCollectPieSlicesNull checked first.
                    Return CType(Me(Me.tableAccountEmployeeCharts.IsCollectPieSlicesColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsCollectPieSlices' in table 'AccountEmployeeCharts' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableAccountEmployeeCharts.IsCollectPieSlicesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CollectedThreshold() As Integer
            Get
                Try
                    ' DBNull is not read as 0. For example, a row with this cell unset throws
                    ' StrongTypingException here, while IsCollectedThresholdNull() returns True.
                    Return CType(Me(Me.tableAccountEmployeeCharts.CollectedThresholdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedThreshold' in table 'AccountEmployeeCharts' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As Integer)
                ' No range check is applied, so any Integer, negative values included, is stored
                ' and later returned as is.
                Me(Me.tableAccountEmployeeCharts.CollectedThresholdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CollectedColor() As String
            Get
                Try
                    ' DBNull is not turned into Nothing or an empty string even for a String
                    ' column. The Visual Basic string conversion rejects DBNull, and the Catch
                    ' rethrows that as StrongTypingException.
                    Return CType(Me(Me.tableAccountEmployeeCharts.CollectedColorColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedColor' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' The string is stored as given, with no trimming or format check on the color
                ' text.
                Me(Me.tableAccountEmployeeCharts.CollectedColorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CollectedLabel() As String
            Get
                Try
                    ' Guarded String read. An empty string stored here reads back as an empty
                    ' string, but a DBNull cell throws.
                    Return CType(Me(Me.tableAccountEmployeeCharts.CollectedLabelColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedLabel' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.CollectedLabelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CollectedLegendText() As String
            Get
                Try
                    ' Same guarded String read as CollectedLabel. The message split below again
                    ' concatenates to "DBNull.".
                    Return CType(Me(Me.tableAccountEmployeeCharts.CollectedLegendTextColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedLegendText' in table 'AccountEmployeeCharts' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.CollectedLegendTextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsShowExploded() As Boolean
            Get
                Try
                    ' Boolean option with the same rule: a DBNull cell throws instead of reading
                    ' as False.
                    Return CType(Me(Me.tableAccountEmployeeCharts.IsShowExplodedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsShowExploded' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableAccountEmployeeCharts.IsShowExplodedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsShowLegend() As Boolean
            Get
                Try
                    ' Reads the legend flag. Test IsShowLegendColumn with the row's IsNull before
                    ' reading if the cell may be unset.
                    Return CType(Me(Me.tableAccountEmployeeCharts.IsShowLegendColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsShowLegend' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableAccountEmployeeCharts.IsShowLegendColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DoughnutRadius() As Integer
            Get
                Try
                    ' No range check is applied in either direction; whatever Integer was stored
                    ' is returned unchanged.
                    Return CType(Me(Me.tableAccountEmployeeCharts.DoughnutRadiusColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DoughnutRadius' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.DoughnutRadiusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DrawingStyle() As String
            Get
                Try
                    ' Kept as free text. Nothing here restricts the value to particular style
                    ' names, and only DBNull makes the getter fail.
                    Return CType(Me(Me.tableAccountEmployeeCharts.DrawingStyleColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DrawingStyle' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.DrawingStyleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LabelStyle() As String
            Get
                Try
                    ' Same free-text rule as DrawingStyle. A value is returned exactly as it was
                    ' stored.
                    Return CType(Me(Me.tableAccountEmployeeCharts.LabelStyleColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabelStyle' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.LabelStyleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsShowas3D() As Boolean
            Get
                Try
                    ' Boolean flag read with the usual guard; DBNull throws StrongTypingException
                    ' rather than meaning False.
                    Return CType(Me(Me.tableAccountEmployeeCharts.IsShowas3DColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsShowas3D' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableAccountEmployeeCharts.IsShowas3DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PointWidth() As Double
            Get
                Try
                    ' The stored value is converted to Double. A DBNull cell fails the conversion
                    ' and is wrapped like the other option columns, so fractional widths read back
                    ' unchanged but an unset width throws.
                    Return CType(Me(Me.tableAccountEmployeeCharts.PointWidthColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointWidth' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tableAccountEmployeeCharts.PointWidthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RotationAngle() As Integer
            Get
                Try
                    ' No normalisation is applied. For example, storing 450 returns 450, not 90,
                    ' and negative angles are kept as given.
                    Return CType(Me(Me.tableAccountEmployeeCharts.RotationAngleColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RotationAngle' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.RotationAngleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PointsGap() As Integer
            Get
                Try
                    ' Guarded Integer read. Like the other numeric options, an unset gap throws
                    ' instead of defaulting to 0.
                    Return CType(Me(Me.tableAccountEmployeeCharts.PointsGapColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointsGap' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.PointsGapColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LabelsPlacement() As String
            Get
                Try
                    ' Placement text is returned verbatim; this row does not validate it against
                    ' any set of allowed values.
                    Return CType(Me(Me.tableAccountEmployeeCharts.LabelsPlacementColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabelsPlacement' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.LabelsPlacementColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MinPointHeight() As Integer
            Get
                Try
                    ' Guarded Integer read with no lower bound enforced, so 0 or negative heights
                    ' are returned as stored.
                    Return CType(Me(Me.tableAccountEmployeeCharts.MinPointHeightColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MinPointHeight' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.MinPointHeightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StandardPalette() As String
            Get
                Try
                    ' StandardPalette and CustomPalette are separate columns, and this row does
                    ' not enforce that only one of them is filled.
                    Return CType(Me(Me.tableAccountEmployeeCharts.StandardPaletteColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StandardPalette' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.StandardPaletteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CustomPalette() As String
            Get
                Try
                    ' Guarded String read. A DBNull custom palette throws here, so test for null
                    ' on the column before reading it.
                    Return CType(Me(Me.tableAccountEmployeeCharts.CustomPaletteColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomPalette' in table 'AccountEmployeeCharts' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.CustomPaletteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsHideSupplementalChart() As Boolean
            Get
                Try
                    ' Boolean flag with the usual rule that DBNull is an error on read, not False.
                    Return CType(Me(Me.tableAccountEmployeeCharts.IsHideSupplementalChartColumn), Boolean)
                Catch e As InvalidCastException
                    ' The literals "DB" and "Null." join to the same "DBNull." wording used by
                    ' every other message.
                    Throw New StrongTypingException("The value for column 'IsHideSupplementalChart' in table 'AccountEmployeeCharts' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableAccountEmployeeCharts.IsHideSupplementalChartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CollectedPercentage() As Integer
            Get
                Try
                    ' Guarded Integer read. No 0–100 bound is checked, so a stored 150 reads back
                    ' as 150.
                    Return CType(Me(Me.tableAccountEmployeeCharts.CollectedPercentageColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedPercentage' in table 'AccountEmployeeCharts' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAccountEmployeeCharts.CollectedPercentageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SupplementalChartSize() As String
            Get
                Try
                    ' The size is held as a String, not a number. Any parsing into dimensions
                    ' happens outside this row, and a DBNull cell throws here.
                    Return CType(Me(Me.tableAccountEmployeeCharts.SupplementalChartSizeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SupplementalChartSize' in table 'AccountEmployeeCharts' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAccountEmployeeCharts.SupplementalChartSizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsCollectSmallSegments() As Boolean
            Get
                Try
                    ' Boolean flag guarded like IsCollectPieSlices; the two are independent
                    ' columns, and setting one does not change the other.
                    Return CType(Me(Me.tableAccountEmployeeCharts.IsCollectSmallSegmentsColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsCollectSmallSegments' in table 'AccountEmployeeCharts' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As Boolean)
                ' Writes True or False only. Returning the cell to unset requires writing DBNull
                ' through the row indexer.
                Me(Me.tableAccountEmployeeCharts.IsCollectSmallSegmentsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAccountChartNameNull() As Boolean
            ' DataRow.IsNull is True only for a DBNull cell, so this tests the AccountChartName
            ' cell without reading its value and without any cast that could throw.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.AccountChartNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAccountChartNameNull()
            ' Convert.DBNull is DBNull.Value, and storing it marks the cell null. If the column
            ' disallows nulls, the DataRow rejects the write with an exception instead of clearing
            ' it.
            Me(Me.tableAccountEmployeeCharts.AccountChartNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCreatedOnNull() As Boolean
            ' Pairs with the CreatedOn getter: whenever this returns True, reading CreatedOn would
            ' throw StrongTypingException.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.CreatedOnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCreatedOnNull()
            ' This is the only way on this row to clear CreatedOn, because the property setter
            ' takes a non-nullable Date.
            Me(Me.tableAccountEmployeeCharts.CreatedOnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCreatedByEmployeeIdNull() As Boolean
            ' Returns True exactly when the CreatedByEmployeeId getter would throw for a null
            ' cell.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.CreatedByEmployeeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCreatedByEmployeeIdNull()
            ' Clears the creator id to DBNull. Assigning CreatedByEmployeeId afterwards makes
            ' IsCreatedByEmployeeIdNull() return False again.
            Me(Me.tableAccountEmployeeCharts.CreatedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsModifiedOnNull() As Boolean
            ' Checks the ModifiedOn cell directly, so it never raises the StrongTypingException
            ' that the getter would.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.ModifiedOnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetModifiedOnNull()
            ' Resets the modification time to DBNull, after which the ModifiedOn getter throws
            ' until a Date is written.
            Me(Me.tableAccountEmployeeCharts.ModifiedOnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsModifiedByEmployeeIdNull() As Boolean
            ' True means no modifying employee is stored. It distinguishes that case from a stored
            ' id of 0, which this returns False for.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.ModifiedByEmployeeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetModifiedByEmployeeIdNull()
            ' Clears the modifier id. Unlike writing 0, this makes the ModifiedByEmployeeId getter
            ' throw.
            Me(Me.tableAccountEmployeeCharts.ModifiedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsIsCollectPieSlicesNull() As Boolean
            ' The doubled "Is" comes from prefixing the column name IsCollectPieSlices. The
            ' function tests that column's cell for DBNull.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.IsCollectPieSlicesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetIsCollectPieSlicesNull()
            ' After this call, IsIsCollectPieSlicesNull() returns True and reading
            ' IsCollectPieSlices throws. Assigning IsCollectPieSlices = False afterwards makes the
            ' check return False again.
            Me(Me.tableAccountEmployeeCharts.IsCollectPieSlicesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCollectedThresholdNull() As Boolean
            ' Lets callers tell an unset threshold from a stored 0 before reading
            ' CollectedThreshold.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.CollectedThresholdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCollectedThresholdNull()
            ' Clearing differs from storing 0. After this call IsCollectedThresholdNull() is True
            ' and CollectedThreshold throws, whereas CollectedThreshold = 0 leaves it readable as
            ' 0.
            Me(Me.tableAccountEmployeeCharts.CollectedThresholdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCollectedColorNull() As Boolean
            ' Returns False for an empty string. Only a DBNull cell counts as null here.
            Return Me.IsNull(Me.tableAccountEmployeeCharts.CollectedColorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCollectedColorNull()
            ' Clears CollectedColor to DBNull rather than to an empty string. IsCollectedColorNull
            ' then returns True, which it would not after storing "".
            Me(Me.tableAccountEmployeeCharts.CollectedColorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
