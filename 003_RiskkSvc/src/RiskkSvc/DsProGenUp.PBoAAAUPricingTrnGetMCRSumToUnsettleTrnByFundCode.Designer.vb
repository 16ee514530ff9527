Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnGetMCRSumDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetMCRSumRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowDeleted As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoAAAUPricingTrnGetMCRSumRow(ByVal row As pBoAAAUPricingTrnGetMCRSumRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoAAAUPricingTrnGetMCRSumRow(ByVal qFundCode As String, ByVal qValDate As Date, ByVal qCurrencyCode As String, ByVal ExchgRate As Double, ByVal MCR As Double, ByVal NAVBF As Double, ByVal Gains As Double, ByVal ClassCapFXAdj As Double, ByVal FeeToday As Decimal, ByVal CapitalToday As Decimal, ByVal ClassGains As Decimal, ByVal ClassDistribution As Decimal, ByVal NAV As Decimal, ByVal NAVBFFXGains As Double, ByVal RoundingAdj As Decimal) As pBoAAAUPricingTrnGetMCRSumRow
            Dim rowpBoAAAUPricingTrnGetMCRSumRow As pBoAAAUPricingTrnGetMCRSumRow = CType(Me.NewRow,pBoAAAUPricingTrnGetMCRSumRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, qValDate, qCurrencyCode, ExchgRate, MCR, NAVBF, Gains, ClassCapFXAdj, FeeToday, CapitalToday, ClassGains, ClassDistribution, NAV, NAVBFFXGains, RoundingAdj}
            rowpBoAAAUPricingTrnGetMCRSumRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoAAAUPricingTrnGetMCRSumRow)
            Return rowpBoAAAUPricingTrnGetMCRSumRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqFundCodeqValDate(ByVal qFundCode As String, ByVal qValDate As Date) As pBoAAAUPricingTrnGetMCRSumRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, qValDate}),pBoAAAUPricingTrnGetMCRSumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoAAAUPricingTrnGetMCRSumDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnGetMCRSumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAUPricingTrnGetMCRSumDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnMCR = MyBase.Columns("MCR")
            Me.columnNAVBF = MyBase.Columns("NAVBF")
            Me.columnGains = MyBase.Columns("Gains")
            Me.columnClassCapFXAdj = MyBase.Columns("ClassCapFXAdj")
            Me.columnFeeToday = MyBase.Columns("FeeToday")
            Me.columnCapitalToday = MyBase.Columns("CapitalToday")
            Me.columnClassGains = MyBase.Columns("ClassGains")
            Me.columnClassDistribution = MyBase.Columns("ClassDistribution")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnNAVBFFXGains = MyBase.Columns("NAVBFFXGains")
            Me.columnRoundingAdj = MyBase.Columns("RoundingAdj")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnMCR = New Global.System.Data.DataColumn("MCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCR)
            Me.columnNAVBF = New Global.System.Data.DataColumn("NAVBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBF)
            Me.columnGains = New Global.System.Data.DataColumn("Gains", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGains)
            Me.columnClassCapFXAdj = New Global.System.Data.DataColumn("ClassCapFXAdj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassCapFXAdj)
            Me.columnFeeToday = New Global.System.Data.DataColumn("FeeToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeToday)
            Me.columnCapitalToday = New Global.System.Data.DataColumn("CapitalToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalToday)
            Me.columnClassGains = New Global.System.Data.DataColumn("ClassGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassGains)
            Me.columnClassDistribution = New Global.System.Data.DataColumn("ClassDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassDistribution)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnNAVBFFXGains = New Global.System.Data.DataColumn("NAVBFFXGains", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBFFXGains)
            Me.columnRoundingAdj = New Global.System.Data.DataColumn("RoundingAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingAdj)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnqValDate}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 18
            Me.columnqValDate.AllowDBNull = false
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnExchgRate.AllowDBNull = false
            Me.columnMCR.AllowDBNull = false
            Me.columnNAVBF.ReadOnly = true
            Me.columnGains.ReadOnly = true
            Me.columnClassCapFXAdj.ReadOnly = true
            Me.columnFeeToday.ReadOnly = true
            Me.columnCapitalToday.ReadOnly = true
            Me.columnClassGains.AllowDBNull = false
            Me.columnClassDistribution.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnNAVBFFXGains.ReadOnly = true
            Me.columnRoundingAdj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoAAAUPricingTrnGetMCRSumRow() As pBoAAAUPricingTrnGetMCRSumRow
            Return CType(Me.NewRow,pBoAAAUPricingTrnGetMCRSumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoAAAUPricingTrnGetMCRSumRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoAAAUPricingTrnGetMCRSumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowChanged(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowChanging(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowDeleted(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowDeleting(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepBoAAAUPricingTrnGetMCRSumRow(ByVal row As pBoAAAUPricingTrnGetMCRSumRow)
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
            attribute2.FixedValue = "pBoAAAUPricingTrnGetMCRSumDataTable"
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
    Partial Public Class pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow)
        
        Private columnSCMM As Global.System.Data.DataColumn
        
        Private columnExRate As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnSettleID As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        Private columnqVoucherID As Global.System.Data.DataColumn
        
        Private columnMasterBuyID As Global.System.Data.DataColumn
        
        Private columnqTranMethod As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCDSAcc As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnRevDate As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnfTranRefPrice As Global.System.Data.DataColumn
        
        Private columnWSPrice As Global.System.Data.DataColumn
        
        Private columnWSYTM As Global.System.Data.DataColumn
        
        Private columnWSProfit As Global.System.Data.DataColumn
        
        Private columnWSSettledValue As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnPaymentEntity As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnContractNote As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnTranYTM As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCummFV As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnCummCost As Global.System.Data.DataColumn
        
        Private columnSCGrossProceed As Global.System.Data.DataColumn
        
        Private columnTranSCControl As Global.System.Data.DataColumn
        
        Private columnAccSCControl As Global.System.Data.DataColumn
        
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnAccSCNetProceed As Global.System.Data.DataColumn
        
        Private columnTranProceed As Global.System.Data.DataColumn
        
        Private columnAccProceed As Global.System.Data.DataColumn
        
        Private columnTranBuyCapital As Global.System.Data.DataColumn
        
        Private columnAccCapital As Global.System.Data.DataColumn
        
        Private columnTranIncome As Global.System.Data.DataColumn
        
        Private columnAccTI As Global.System.Data.DataColumn
        
        Private columnTranGains As Global.System.Data.DataColumn
        
        Private columnAccGain As Global.System.Data.DataColumn
        
        Private columnTranAmortAccre As Global.System.Data.DataColumn
        
        Private columnAccAmortAccre As Global.System.Data.DataColumn
        
        Private columnTranPreAcq As Global.System.Data.DataColumn
        
        Private columnAccPreAcq As Global.System.Data.DataColumn
        
        Private columnTranExpenses As Global.System.Data.DataColumn
        
        Private columnAccExpenses As Global.System.Data.DataColumn
        
        Private columnTranFXGnL As Global.System.Data.DataColumn
        
        Private columnAccFXGnL As Global.System.Data.DataColumn
        
        Private columnMarriedDeal As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnClearingFee As Global.System.Data.DataColumn
        
        Private columnStampDuty As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnVATF As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnTransactionLevy As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnCustodianFeeCC As Global.System.Data.DataColumn
        
        Private columnCustodianFeeFC As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnCustDebitGL As Global.System.Data.DataColumn
        
        Private columnCustCreditGL As Global.System.Data.DataColumn
        
        Private columnCustSettleID As Global.System.Data.DataColumn
        
        Private columnCustCurrency As Global.System.Data.DataColumn
        
        Private columnSettFlag As Global.System.Data.DataColumn
        
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        Private columnTrialBalanceRef As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqEvtDeclareID As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnCapProcDate As Global.System.Data.DataColumn
        
        Private columnProcessDate As Global.System.Data.DataColumn
        
        Private columnCrossTrade As Global.System.Data.DataColumn
        
        Private columnContraTrade As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnCshRollOverFlag As Global.System.Data.DataColumn
        
        Private columnShortSellStatus As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode"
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
        Public ReadOnly Property SCMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqVoucherID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MasterBuyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterBuyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
