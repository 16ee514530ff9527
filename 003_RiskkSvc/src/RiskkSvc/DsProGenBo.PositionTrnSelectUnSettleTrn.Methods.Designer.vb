Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addpv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow( _
                    ByVal qEventTrxID As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal Remarks As String,  _
                    ByVal SettleID As String,  _
                    ByVal SettleGroup As String,  _
                    ByVal MasterBuyID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qCDSAcc As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal RevDate As Date,  _
                    ByVal qAssetAccType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal TranPrice As Double,  _
                    ByVal SettCurrency As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal PaymentEntity As String,  _
                    ByVal qStockCode As String,  _
                    ByVal ContractNote As String,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal TranYTM As Double,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CummFV As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal CummCost As Decimal,  _
                    ByVal SCGrossProceed As Decimal,  _
                    ByVal TranSCControl As Decimal,  _
                    ByVal AccSCControl As String,  _
                    ByVal SCNetProceed As Decimal,  _
                    ByVal AccSCNetProceed As String,  _
                    ByVal TranProceed As Decimal,  _
                    ByVal AccProceed As String,  _
                    ByVal TranBuyCapital As Decimal,  _
                    ByVal AccCapital As String,  _
                    ByVal TranIncome As Decimal,  _
                    ByVal AccTI As String,  _
                    ByVal TranGains As Decimal,  _
                    ByVal AccGain As String,  _
                    ByVal TranAmortAccre As Decimal,  _
                    ByVal AccAmortAccre As String,  _
                    ByVal TranExpenses As Decimal,  _
                    ByVal AccExpenses As String,  _
                    ByVal TranFXGnL As Decimal,  _
                    ByVal AccFXGnL As String,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal CustodianFeeCC As Decimal,  _
                    ByVal CustodianFeeFC As Decimal,  _
                    ByVal CustodianCode As String,  _
                    ByVal CustDebitGL As String,  _
                    ByVal CustCreditGL As String,  _
                    ByVal CustSettleID As String,  _
                    ByVal CustCurrency As String,  _
                    ByVal SettFlag As Short,  _
                    ByVal ReversalFlag As Short,  _
                    ByVal qMasterID As String,  _
                    ByVal ProcessDate As Date,  _
                    ByVal CrossTrade As Short,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal ParcelID As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal FundName As String,  _
                    ByVal StockName As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal UTFlag As Short,  _
                    ByVal FundCurrency As String,  _
                    ByVal ExchgRate As Double,  _
                    ByVal FCProceed As Decimal) As pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow
            Dim rowpv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow As pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow = CType(Me.NewRow,pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow)
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, MasterBuyID, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, BrokerageFee, ClearingFee, StampDuty, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, qMasterID, ProcessDate, CrossTrade, LCD, NCD, ParcelID, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, StockName, StockCurrency, UTFlag, FundCurrency, ExchgRate, FCProceed}
            rowpv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow)
            Return rowpv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable = CType(MyBase.Clone,pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnSettleID = MyBase.Columns("SettleID")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnRevDate = MyBase.Columns("RevDate")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnContractNote = MyBase.Columns("ContractNote")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnTranYTM = MyBase.Columns("TranYTM")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCummFV = MyBase.Columns("CummFV")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnCummCost = MyBase.Columns("CummCost")
            Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
            Me.columnTranSCControl = MyBase.Columns("TranSCControl")
            Me.columnAccSCControl = MyBase.Columns("AccSCControl")
            Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
            Me.columnTranProceed = MyBase.Columns("TranProceed")
            Me.columnAccProceed = MyBase.Columns("AccProceed")
            Me.columnTranBuyCapital = MyBase.Columns("TranBuyCapital")
            Me.columnAccCapital = MyBase.Columns("AccCapital")
            Me.columnTranIncome = MyBase.Columns("TranIncome")
            Me.columnAccTI = MyBase.Columns("AccTI")
            Me.columnTranGains = MyBase.Columns("TranGains")
            Me.columnAccGain = MyBase.Columns("AccGain")
            Me.columnTranAmortAccre = MyBase.Columns("TranAmortAccre")
            Me.columnAccAmortAccre = MyBase.Columns("AccAmortAccre")
            Me.columnTranExpenses = MyBase.Columns("TranExpenses")
            Me.columnAccExpenses = MyBase.Columns("AccExpenses")
            Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
            Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
            Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
            Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
            Me.columnCustSettleID = MyBase.Columns("CustSettleID")
            Me.columnCustCurrency = MyBase.Columns("CustCurrency")
            Me.columnSettFlag = MyBase.Columns("SettFlag")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnFCProceed = MyBase.Columns("FCProceed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleID)
            Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterBuyID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDate)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntity)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnTranYTM = New Global.System.Data.DataColumn("TranYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranYTM)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCummFV = New Global.System.Data.DataColumn("CummFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummFV)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCummCost = New Global.System.Data.DataColumn("CummCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummCost)
            Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranSCControl)
            Me.columnAccSCControl = New Global.System.Data.DataColumn("AccSCControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCControl)
            Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnAccSCNetProceed = New Global.System.Data.DataColumn("AccSCNetProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCNetProceed)
            Me.columnTranProceed = New Global.System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranProceed)
            Me.columnAccProceed = New Global.System.Data.DataColumn("AccProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccProceed)
            Me.columnTranBuyCapital = New Global.System.Data.DataColumn("TranBuyCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranBuyCapital)
            Me.columnAccCapital = New Global.System.Data.DataColumn("AccCapital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccCapital)
            Me.columnTranIncome = New Global.System.Data.DataColumn("TranIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranIncome)
            Me.columnAccTI = New Global.System.Data.DataColumn("AccTI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccTI)
            Me.columnTranGains = New Global.System.Data.DataColumn("TranGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranGains)
            Me.columnAccGain = New Global.System.Data.DataColumn("AccGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccGain)
            Me.columnTranAmortAccre = New Global.System.Data.DataColumn("TranAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranAmortAccre)
            Me.columnAccAmortAccre = New Global.System.Data.DataColumn("AccAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccAmortAccre)
            Me.columnTranExpenses = New Global.System.Data.DataColumn("TranExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranExpenses)
            Me.columnAccExpenses = New Global.System.Data.DataColumn("AccExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccExpenses)
            Me.columnTranFXGnL = New Global.System.Data.DataColumn("TranFXGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranFXGnL)
            Me.columnAccFXGnL = New Global.System.Data.DataColumn("AccFXGnL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccFXGnL)
            Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnCustodianFeeCC = New Global.System.Data.DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeCC)
            Me.columnCustodianFeeFC = New Global.System.Data.DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeFC)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustDebitGL = New Global.System.Data.DataColumn("CustDebitGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustDebitGL)
            Me.columnCustCreditGL = New Global.System.Data.DataColumn("CustCreditGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCreditGL)
            Me.columnCustSettleID = New Global.System.Data.DataColumn("CustSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustSettleID)
            Me.columnCustCurrency = New Global.System.Data.DataColumn("CustCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCurrency)
            Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettFlag)
            Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnFCProceed = New Global.System.Data.DataColumn("FCProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCProceed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnSettleID.AllowDBNull = false
            Me.columnSettleID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            Me.columnMasterBuyID.AllowDBNull = false
            Me.columnMasterBuyID.MaxLength = 26
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCDSAcc.AllowDBNull = false
            Me.columnqCDSAcc.MaxLength = 19
            Me.columnTradeDate.ReadOnly = true
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnRevDate.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnTranPrice.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnContractNote.AllowDBNull = false
            Me.columnContractNote.MaxLength = 20
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnTranYTM.AllowDBNull = false
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCummFV.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnCummCost.AllowDBNull = false
            Me.columnSCGrossProceed.AllowDBNull = false
            Me.columnTranSCControl.AllowDBNull = false
            Me.columnAccSCControl.AllowDBNull = false
            Me.columnAccSCControl.MaxLength = 20
            Me.columnSCNetProceed.AllowDBNull = false
            Me.columnAccSCNetProceed.AllowDBNull = false
            Me.columnAccSCNetProceed.MaxLength = 20
            Me.columnTranProceed.AllowDBNull = false
            Me.columnAccProceed.AllowDBNull = false
            Me.columnAccProceed.MaxLength = 20
            Me.columnTranBuyCapital.AllowDBNull = false
            Me.columnAccCapital.AllowDBNull = false
            Me.columnAccCapital.MaxLength = 20
            Me.columnTranIncome.AllowDBNull = false
            Me.columnAccTI.AllowDBNull = false
            Me.columnAccTI.MaxLength = 20
            Me.columnTranGains.AllowDBNull = false
            Me.columnAccGain.AllowDBNull = false
            Me.columnAccGain.MaxLength = 20
            Me.columnTranAmortAccre.AllowDBNull = false
            Me.columnAccAmortAccre.AllowDBNull = false
            Me.columnAccAmortAccre.MaxLength = 20
            Me.columnTranExpenses.AllowDBNull = false
            Me.columnAccExpenses.AllowDBNull = false
            Me.columnAccExpenses.MaxLength = 20
            Me.columnTranFXGnL.AllowDBNull = false
            Me.columnAccFXGnL.AllowDBNull = false
            Me.columnAccFXGnL.MaxLength = 20
            Me.columnBrokerageFee.AllowDBNull = false
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnCustodianFeeCC.AllowDBNull = false
            Me.columnCustodianFeeFC.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustDebitGL.AllowDBNull = false
            Me.columnCustDebitGL.MaxLength = 20
            Me.columnCustCreditGL.AllowDBNull = false
            Me.columnCustCreditGL.MaxLength = 20
            Me.columnCustSettleID.AllowDBNull = false
            Me.columnCustSettleID.MaxLength = 19
            Me.columnCustCurrency.AllowDBNull = false
            Me.columnCustCurrency.MaxLength = 3
            Me.columnSettFlag.AllowDBNull = false
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnProcessDate.AllowDBNull = false
            Me.columnCrossTrade.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 50
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 50
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnUTFlag.AllowDBNull = false
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnExchgRate.ReadOnly = true
            Me.columnFCProceed.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newpv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow() As pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow
            Return CType(Me.NewRow,pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pv_BoDORDAVIOPositionTrnSelectUnSettleTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            attribute2.FixedValue = "pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable"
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
    
End Class
End Namespace
