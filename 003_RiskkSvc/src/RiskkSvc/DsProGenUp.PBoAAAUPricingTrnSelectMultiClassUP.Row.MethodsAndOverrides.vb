' Gives each row of the pBoAAAUPricingTrnSelectMultiClassUP table in the DsProGenUp DataSet 32
' typed properties, one per column. The columns cover calculation methods, settlement lags, the
' Ovr-prefixed amounts, GST values, flags, fund codes and key-in details. Every property gets its
' DataColumn from the row's tablepBoAAAUPricingTrnSelectMultiClassUP field and goes through the
' DataRow default indexer, so reads and writes share the row's storage, version tracking and
' change events. A getter converts the boxed cell with VB's CType and turns an
' InvalidCastException, which a DBNull cell raises, into a StrongTypingException that names the
' column and table. A setter writes its typed value back through the same indexer, and callers
' that may meet DBNull must test the cell first, for example with DataRow.IsNull.
Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet

    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Both attributes are metadata only. DebuggerNonUserCode makes the debugger step over this
        ''' accessor by default, and GeneratedCode marks it as TypedDataSetGenerator output. Neither
        ''' changes what the property returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property FeeCalcMethod() As String
            Get
                ' The Try covers only the read and the conversion, so the getter has exactly one
                ' recovery path: an InvalidCastException becomes a StrongTypingException, and any
                ' other exception reaches the caller unchanged.
                Try
                    ' Outside BeginEdit the indexer returns the Current value, and between
                    ' BeginEdit and EndEdit it returns the Proposed one. Reading a row that has
                    ' already been deleted raises DeletedRowInaccessibleException, which this
                    ' Catch does not handle.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FeeCalcMethodColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException travels on as the InnerException, so its
                    ' own text, such as the failed conversion from DBNull to String, stays
                    ' available for logging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeCalcMethod' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events. An Unchanged row becomes Modified unless an edit is open,
                ' and an Added row stays Added.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FeeCalcMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property TaxCalcMethod() As String
            Get
                Try
                    ' CType to String is VB's runtime conversion, not a plain cast. A boxed
                    ' Integer 12 would come back as "12", while DBNull.Value has no string
                    ' conversion and throws InvalidCastException.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxCalcMethodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCalcMethod' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' No length or content check happens here. If the column has a MaxLength, the row
                ' rejects longer text with an ArgumentException.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxCalcMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property RebateMethod() As String
            Get
                Try
                    ' An empty string stored in the column is an ordinary value and is returned as
                    ' "". DBNull, by contrast, raises InvalidCastException and reaches the Catch
                    ' below.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.RebateMethodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateMethod' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Inside BeginEdit this assignment only sets the Proposed version. The getter
                ' returns that version until EndEdit makes it Current or CancelEdit discards it.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.RebateMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property UnitCreationMethod() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitCreationMethodColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Callers that catch InvalidCastException will not see this failure, because
                    ' StrongTypingException derives from DataException, not from
                    ' InvalidCastException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCreationMethod' in table 'pBoAAAUPricingTrnSelectMultiClassU" & _
                            "P' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Passing the DataColumn object rather than its name skips the per-call name
                ' lookup that the string indexer performs.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitCreationMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property UnitCreationSettLag() As Integer
            Get
                Try
                    ' CType to Integer converts rather than unboxes. A boxed Short 2 becomes 2,
                    ' but a boxed Long 5000000000 is out of range and raises OverflowException,
                    ' which escapes because only InvalidCastException is caught.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitCreationSettLagColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    ' Because Integer cannot hold null, a DBNull lag is never read as 0. The
                    ' caller gets this exception and must choose its own default.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCreationSettLag' in table 'pBoAAAUPricingTrnSelectMultiClass" & _
                            "UP' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The boxed Integer is stored according to the column's DataType, and if that type
                ' cannot take the value the row throws ArgumentException.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitCreationSettLagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property UnitCancellationSettLag() As Integer
            Get
                Try
                    ' A cell already holding a boxed Integer passes through CType unchanged. A
                    ' string cell such as "3" would be parsed to 3 by VB's conversion, while "x"
                    ' would raise InvalidCastException and land in the Catch below.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitCancellationSettLagColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCancellationSettLag' in table 'pBoAAAUPricingTrnSelectMult" & _
                            "iClassUP' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Writing 0 stores a real zero, which DataRow.IsNull reports as not null. This
                ' setter has no way to put DBNull back into the column.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitCancellationSettLagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property CloseFlag() As String
            Get
                Try
                    ' This getter returns the cell exactly as stored, so trailing spaces or letter
                    ' case in the data survive, and any text comparison is left to callers.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CloseFlagColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseFlag' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' A ColumnChanging handler on the table can inspect or replace the proposed text
                ' before it is stored, so the stored value may differ from the one assigned here.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CloseFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property PubPriceRnding() As Integer
            Get
                Try
                    ' If the cell holds a Decimal rather than an Integer, CType rounds half to
                    ' even. For example, 2.5 reads as 2 and 3.5 reads as 4, and neither case
                    ' raises an exception.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.PubPriceRndingColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PubPriceRnding' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The rounding value is not range-checked here, so any Integer, including a
                ' negative one, is written as given.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.PubPriceRndingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrMngFee() As Decimal
            Get
                Try
                    ' A boxed Decimal is returned with its exact digits. A boxed Double such as
                    ' 0.1 would instead be converted to Decimal 0.1 by VB's conversion rather than
                    ' failing.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrMngFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrMngFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A .NET Decimal keeps its scale, so 1.50 and 1.5 compare equal even though their
                ' text forms differ.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrMngFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrMngRebate() As Decimal
            Get
                Try
                    ' Only the default row version is read. The value as of the last AcceptChanges
                    ' must be read with the DataRow indexer and DataRowVersion.Original.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrMngRebateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrMngRebate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' After this assignment the row's Original version still holds the earlier amount
                ' until AcceptChanges copies Current over it. RejectChanges would restore the
                ' earlier amount instead.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrMngRebateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrTrusteeFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrTrusteeFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTrusteeFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the column is read-only, as an expression column is, and the row belongs to a
                ' table, this assignment raises ReadOnlyException.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrTrusteeFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrCustodianFee() As Decimal
            Get
                Try
                    ' A DBNull amount is not treated as zero here, so a sum across rows must test
                    ' each cell with DataRow.IsNull before reading this property.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrCustodianFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrCustodianFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrCustodianFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrTaxIncToday() As Decimal
            Get
                Try
                    ' OvrTaxIncToday and OvrTaxDefToday read separate columns, and nothing in this
                    ' row class ties their values together.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrTaxIncTodayColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTaxIncToday' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrTaxIncTodayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrTaxDefToday() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrTaxDefTodayColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTaxDefToday' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrTaxDefTodayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrDistribution() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrDistributionColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Every getter raises the same exception type, so a single Catch of
                    ' StrongTypingException around a block of reads covers a DBNull in any of
                    ' these columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrDistribution' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrDistributionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrAuditorFee() As Decimal
            Get
                Try
                    ' VB's Decimal conversion also accepts a numeric string, so a cell holding
                    ' "12.5" would read as 12.5, parsed with the current culture's decimal
                    ' separator.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrAuditorFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrAuditorFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrAuditorFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrOthCharges1() As Decimal
            Get
                Try
                    ' OvrOthCharges1 and OvrOthCharges2 differ only in the column field they pass
                    ' to the indexer. Because both are Decimal, the compiler cannot tell the two
                    ' amounts apart.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrOthCharges1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrOthCharges1' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrOthCharges1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrOthCharges2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrOthCharges2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrOthCharges2' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrOthCharges2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrLicenseFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrLicenseFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrLicenseFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrLicenseFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property OvrBrokerageFee() As Decimal
            Get
                Try
                    ' Like every getter here, this one never returns Nothing or a default. The
                    ' caller receives either a Decimal from the cell or an exception.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrBrokerageFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrBrokerageFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OvrBrokerageFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property DistriStatus() As String
            Get
                Try
                    ' The status text is returned exactly as stored, and no mapping of codes
                    ' happens in this property.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DistriStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistriStatus' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DistriStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ExtFlag() As Short
            Get
                Try
                    ' CType to Short converts values rather than unboxing them. A boxed Boolean
                    ' True would read as -1 under VB rules, and a boxed Integer 70000 would
                    ' overflow Short's range of -32768 to 32767 and raise an uncaught
                    ' OverflowException.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ExtFlagColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtFlag' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' The Short is boxed as Int16. If the column's DataType is wider, the row widens
                ' the value on storage without loss.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ExtFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property LastCalculation() As Date
            Get
                Try
                    ' CType to Date accepts a boxed DateTime as it is. A string cell would be
                    ' parsed using the current culture, so the same text can give different dates
                    ' on differently configured machines.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LastCalculationColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastCalculation' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LastCalculationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property Remarks() As String
            Get
                Try
                    ' A missing remark stored as DBNull throws here just as a missing number does,
                    ' whereas an empty string reads back as "".
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.RemarksColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.RemarksColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.KeyInDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Writing Date.MinValue stores that value, not DBNull, so DataRow.IsNull will
                ' report the cell as filled.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.KeyInByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property UPMultiClassType() As Short
            Get
                Try
                    ' The raw Short code is returned. No check limits it to known type values, so
                    ' any Short the cell holds comes back unchanged.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UPMultiClassTypeColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPMultiClassType' in table 'pBoAAAUPricingTrnSelectMultiClassUP'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UPMultiClassTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property BaseFundCode() As String
            Get
                Try
                    ' The code is returned as stored, and matching it against other rows is up to
                    ' the caller. DataTable.CaseSensitive affects only Select, Find and
                    ' constraints, not this property.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BaseFundCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseFundCode' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BaseFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property qFundCode1() As String
            Get
                Try
                    ' This property reads its own column, independent of BaseFundCode, and nothing
                    ' in this row class requires the two codes to differ or to match.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qFundCode1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode1' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qFundCode1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property NAVAdj() As Decimal
            Get
                Try
                    ' An adjustment of 0 and a missing adjustment are distinct: 0 is returned as
                    ' 0D, while DBNull raises the StrongTypingException below.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.NAVAdjColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVAdj' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.NAVAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property GSTRevChargeBF() As Decimal
            Get
                Try
                    ' GSTRevChargeBF and GSTRevCharge are independent columns, so setting one
                    ' leaves the other's value untouched.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.GSTRevChargeBFColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevChargeBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.GSTRevChargeBFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property GSTRevCharge() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.GSTRevChargeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevCharge' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' RowState is tracked per row, so changing this single amount makes the whole row
                ' count as Modified in GetChanges.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.GSTRevChargeColumn) = value
            End Set
        End Property

    End Class

End Class
End Namespace
