Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetBaseFundInputDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetBaseFundInputRow)
        
        Private columnBaseFundCode As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnFees As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetBaseFundInputRowChanged As spGetBaseFundInputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetBaseFundInputRowDeleting As spGetBaseFundInputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetBaseFundInputRowDeleted As spGetBaseFundInputRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspGetBaseFundInputRow(ByVal row As spGetBaseFundInputRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspGetBaseFundInputRow(ByVal BaseFundCode As String, ByVal DollarCreated As Decimal, ByVal Fees As Decimal, ByVal UnitsCreated As Decimal) As spGetBaseFundInputRow
            Dim rowspGetBaseFundInputRow As spGetBaseFundInputRow = CType(Me.NewRow,spGetBaseFundInputRow)
            Dim columnValuesArray() As Object = New Object() {BaseFundCode, DollarCreated, Fees, UnitsCreated}
            rowspGetBaseFundInputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetBaseFundInputRow)
            Return rowspGetBaseFundInputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetBaseFundInputDataTable = CType(MyBase.Clone,spGetBaseFundInputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetBaseFundInputDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBaseFundCode = MyBase.Columns("BaseFundCode")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnFees = MyBase.Columns("Fees")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBaseFundCode = New Global.System.Data.DataColumn("BaseFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFundCode)
            Me.columnDollarCreated = New Global.System.Data.DataColumn("DollarCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnFees = New Global.System.Data.DataColumn("Fees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFees)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnBaseFundCode.AllowDBNull = false
            Me.columnBaseFundCode.MaxLength = 15
            Me.columnDollarCreated.ReadOnly = true
            Me.columnFees.ReadOnly = true
            Me.columnUnitsCreated.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspGetBaseFundInputRow() As spGetBaseFundInputRow
            Return CType(Me.NewRow,spGetBaseFundInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetBaseFundInputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetBaseFundInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetBaseFundInputRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetBaseFundInputRowChanged(Me, New spGetBaseFundInputRowChangeEvent(CType(e.Row,spGetBaseFundInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetBaseFundInputRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetBaseFundInputRowChanging(Me, New spGetBaseFundInputRowChangeEvent(CType(e.Row,spGetBaseFundInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetBaseFundInputRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetBaseFundInputRowDeleted(Me, New spGetBaseFundInputRowChangeEvent(CType(e.Row,spGetBaseFundInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetBaseFundInputRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetBaseFundInputRowDeleting(Me, New spGetBaseFundInputRowChangeEvent(CType(e.Row,spGetBaseFundInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespGetBaseFundInputRow(ByVal row As spGetBaseFundInputRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetBaseFundInputDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnFundCycle As Global.System.Data.DataColumn
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnLastValDate As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnValPrice As Global.System.Data.DataColumn
        
        Private columnValPriceBF As Global.System.Data.DataColumn
        
        Private columnValPriceB4Dist As Global.System.Data.DataColumn
        
        Private columnSecReturn As Global.System.Data.DataColumn
        
        Private columnBenchReturn As Global.System.Data.DataColumn
        
        Private columnPriceChange As Global.System.Data.DataColumn
        
        Private columnPriceChangeChk As Global.System.Data.DataColumn
        
        Private columnCshFXNGainBF As Global.System.Data.DataColumn
        
        Private columnCshFXNGain As Global.System.Data.DataColumn
        
        Private columnTranPnL As Global.System.Data.DataColumn
        
        Private columnUnrealisedGains As Global.System.Data.DataColumn
        
        Private columnNAVBF As Global.System.Data.DataColumn
        
        Private columnManJournal As Global.System.Data.DataColumn
        
        Private columnCheckZero As Global.System.Data.DataColumn
        
        Private columnFaceValueBF As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnFaceValueTran As Global.System.Data.DataColumn
        
        Private columnSecCostBF As Global.System.Data.DataColumn
        
        Private columnSecCost As Global.System.Data.DataColumn
        
        Private columnSecCostTran As Global.System.Data.DataColumn
        
        Private columnCheckZeroAll As Global.System.Data.DataColumn
        
        Private columnCheckTB As Global.System.Data.DataColumn
        
        Private columnCheckBS As Global.System.Data.DataColumn
        
        Private columnCheckBFTB As Global.System.Data.DataColumn
        
        Private columnTotalUnits As Global.System.Data.DataColumn
        
        Private columnTotalUnitsBF As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReInvest As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnDollarReinvest As Global.System.Data.DataColumn
        
        Private columnDollarRedeem As Global.System.Data.DataColumn
        
        Private columnDollarBonus As Global.System.Data.DataColumn
        
        Private columnGAV As Global.System.Data.DataColumn
        
        Private columnGAVx As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnNAVx As Global.System.Data.DataColumn
        
        Private columnEquityLoc As Global.System.Data.DataColumn
        
        Private columnEquityFXN As Global.System.Data.DataColumn
        
        Private columnBondLoc As Global.System.Data.DataColumn
        
        Private columnBondFXN As Global.System.Data.DataColumn
        
        Private columnTrusts As Global.System.Data.DataColumn
        
        Private columnRepo As Global.System.Data.DataColumn
        
        Private columnDevMV As Global.System.Data.DataColumn
        
        Private columnOthersMV As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnCashFX As Global.System.Data.DataColumn
        
        Private columnTradeDebtor As Global.System.Data.DataColumn
        
        Private columnTradeCreditor As Global.System.Data.DataColumn
        
        Private columnMngtDebtor As Global.System.Data.DataColumn
        
        Private columnMngtCreditor As Global.System.Data.DataColumn
        
        Private columnDivAccrual As Global.System.Data.DataColumn
        
        Private columnDivTaxRec As Global.System.Data.DataColumn
        
        Private columnOthDebtor As Global.System.Data.DataColumn
        
        Private columnOthCreditor As Global.System.Data.DataColumn
        
        Private columnProTax As Global.System.Data.DataColumn
        
        Private columnProDefTax As Global.System.Data.DataColumn
        
        Private columnProDistri As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnSumCF As Global.System.Data.DataColumn
        
        Private columnMngFeeBF As Global.System.Data.DataColumn
        
        Private columnMngRebateBF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnAuditorFeeBF As Global.System.Data.DataColumn
        
        Private columnCustodianFeeBF As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeBF As Global.System.Data.DataColumn
        
        Private columnOthCharges1BF As Global.System.Data.DataColumn
        
        Private columnOthCharges2BF As Global.System.Data.DataColumn
        
        Private columnLicensesFeesBF As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngRebate As Global.System.Data.DataColumn
        
        Private columnOneDayMngRebate As Global.System.Data.DataColumn
        
        Private columnDistribution As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnAuditorFee As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnOneDayCustodianFee As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOneDayBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOthCharges2 As Global.System.Data.DataColumn
        
        Private columnLicensesFees As Global.System.Data.DataColumn
        
        Private columnTaxAllowExp As Global.System.Data.DataColumn
        
        Private columnTaxGrossIncomeChrg As Global.System.Data.DataColumn
        
        Private columnTaxAggregrateGrossInc As Global.System.Data.DataColumn
        
        Private columnTaxInc As Global.System.Data.DataColumn
        
        Private columnTaxIncToday As Global.System.Data.DataColumn
        
        Private columnTaxDefToday As Global.System.Data.DataColumn
        
        Private columnFXDivDebtors As Global.System.Data.DataColumn
        
        Private columnFXDebtors As Global.System.Data.DataColumn
        
        Private columnFXCreditors As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnAuditorFeeAmt As Global.System.Data.DataColumn
        
        Private columnCustodianFeeRate As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeRate As Global.System.Data.DataColumn
        
        Private columnOthCharges1Rate As Global.System.Data.DataColumn
        
        Private columnOthCharges2Rate As Global.System.Data.DataColumn
        
        Private columnLicenseFeeRate As Global.System.Data.DataColumn
        
        Private columnGSTFeeRate As Global.System.Data.DataColumn
        
        Private columnOtherFeeAmt As Global.System.Data.DataColumn
        
        Private columnMinTrusteeFeeAmt As Global.System.Data.DataColumn
        
        Private columnBenchmarkIndex As Global.System.Data.DataColumn
        
        Private columnBuySellDiff As Global.System.Data.DataColumn
        
        Private columnFeeCalcMethod As Global.System.Data.DataColumn
        
        Private columnTaxCalcMethod As Global.System.Data.DataColumn
        
        Private columnRebateMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationSettLag As Global.System.Data.DataColumn
        
        Private columnUnitCancellationSettLag As Global.System.Data.DataColumn
        
        Private columnCloseFlag As Global.System.Data.DataColumn
        
        Private columnPubPriceRnding As Global.System.Data.DataColumn
        
        Private columnOvrMngFee As Global.System.Data.DataColumn
        
        Private columnOvrMngRebate As Global.System.Data.DataColumn
        
        Private columnOvrTrusteeFee As Global.System.Data.DataColumn
        
        Private columnOvrCustodianFee As Global.System.Data.DataColumn
        
        Private columnOvrTaxIncToday As Global.System.Data.DataColumn
        
        Private columnOvrTaxDefToday As Global.System.Data.DataColumn
        
        Private columnOvrDistribution As Global.System.Data.DataColumn
        
        Private columnOvrAuditorFee As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges2 As Global.System.Data.DataColumn
        
        Private columnOvrLicenseFee As Global.System.Data.DataColumn
        
        Private columnOvrBrokerageFee As Global.System.Data.DataColumn
        
        Private columnDistriStatus As Global.System.Data.DataColumn
        
        Private columnExtFlag As Global.System.Data.DataColumn
        
        Private columnLastCalculation As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnUPMultiClassType As Global.System.Data.DataColumn
        
        Private columnBaseFundCode As Global.System.Data.DataColumn
        
        Private columnqFundCode1 As Global.System.Data.DataColumn
        
        Private columnNAVAdj As Global.System.Data.DataColumn
        
        Private columnGSTRevChargeBF As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOvrGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOvrBuyPrice As Global.System.Data.DataColumn
        
        Private columnGSTFlagMngFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagTrusteeFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagCustodianFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagAuditorFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTFlagLicenseFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagBrokerageFee As Global.System.Data.DataColumn
        
        Private columnCalcFlag As Global.System.Data.DataColumn
        
        Private columnRefFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnUnitRatio As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUPMethod As Global.System.Data.DataColumn
        
        Private columnCheckVal As Global.System.Data.DataColumn
        
        Private columnGrossPerfFeePrice As Global.System.Data.DataColumn
        
        Private columnHWM As Global.System.Data.DataColumn
        
        Private columnPerfFeeBF As Global.System.Data.DataColumn
        
        Private columnPerfFee As Global.System.Data.DataColumn
        
        Private columnGSTMngFee As Global.System.Data.DataColumn
        
        Private columnGSTTrusteeFee As Global.System.Data.DataColumn
        
        Private columnGSTAuditorFee As Global.System.Data.DataColumn
        
        Private columnGSTCustodianFee As Global.System.Data.DataColumn
        
        Private columnGSTBrokerageFee As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTLicensesFees As Global.System.Data.DataColumn
        
        Private columnGSTPerfFee As Global.System.Data.DataColumn
        
        Private columnCustodianFeeAmt As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnOvrPerfFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagPerfFee As Global.System.Data.DataColumn
        
        Private columnBaseCurNAV As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAAUPricingTrnSelectMultiClassUP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
