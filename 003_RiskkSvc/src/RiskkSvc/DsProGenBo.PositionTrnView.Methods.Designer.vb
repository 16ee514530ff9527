Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_BoDORDAVIOPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_BoDORDAVIOPositionTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnSettleID = MyBase.Columns("SettleID")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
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
            Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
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
            Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
            Me.columnCapProcDate = MyBase.Columns("CapProcDate")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnSettleTrnAccDt = MyBase.Columns("SettleTrnAccDt")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnCshTypeDesc = MyBase.Columns("CshTypeDesc")
            Me.columnRevDate = MyBase.Columns("RevDate")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnTranSCControl = MyBase.Columns("TranSCControl")
            Me.columnAccSCControl = MyBase.Columns("AccSCControl")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
            Me.columnAccPreAcq = MyBase.Columns("AccPreAcq")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnKLSESectorName = MyBase.Columns("KLSESectorName")
            Me.columnInternalSectorName = MyBase.Columns("InternalSectorName")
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
            Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleID)
            Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterBuyID)
            Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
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
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTranRefPrice)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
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
            Me.columnMarriedDeal = New Global.System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriedDeal)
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
            Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialBalanceRef)
            Me.columnCapProcDate = New Global.System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapProcDate)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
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
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnSettleTrnAccDt = New Global.System.Data.DataColumn("SettleTrnAccDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleTrnAccDt)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnCshTypeDesc = New Global.System.Data.DataColumn("CshTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshTypeDesc)
            Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDate)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranSCControl)
            Me.columnAccSCControl = New Global.System.Data.DataColumn("AccSCControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCControl)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnTranPreAcq = New Global.System.Data.DataColumn("TranPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPreAcq)
            Me.columnAccPreAcq = New Global.System.Data.DataColumn("AccPreAcq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPreAcq)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnKLSESectorName = New Global.System.Data.DataColumn("KLSESectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKLSESectorName)
            Me.columnInternalSectorName = New Global.System.Data.DataColumn("InternalSectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternalSectorName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnSettleID.AllowDBNull = false
            Me.columnSettleID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            Me.columnMasterBuyID.AllowDBNull = false
            Me.columnMasterBuyID.MaxLength = 26
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCDSAcc.AllowDBNull = false
            Me.columnqCDSAcc.MaxLength = 19
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnTranPrice.AllowDBNull = false
            Me.columnfTranRefPrice.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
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
            Me.columnMarriedDeal.AllowDBNull = false
            Me.columnMarriedDeal.MaxLength = 3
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
            Me.columnTrialBalanceRef.AllowDBNull = false
            Me.columnTrialBalanceRef.MaxLength = 6
            Me.columnCapProcDate.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnFundName.MaxLength = 50
            Me.columnStockCurrency.MaxLength = 3
            Me.columnStockName.MaxLength = 50
            Me.columnFundCurrency.MaxLength = 3
            Me.columnDescription.MaxLength = 70
            Me.columnCPName.MaxLength = 150
            Me.columnqCountry.MaxLength = 2
            Me.columnqAssetClass.MaxLength = 10
            Me.columnqManagerCode.MaxLength = 15
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnCshTypeDesc.MaxLength = 50
            Me.columnRevDate.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnCrossTrade.AllowDBNull = false
            Me.columnTranSCControl.AllowDBNull = false
            Me.columnAccSCControl.AllowDBNull = false
            Me.columnAccSCControl.MaxLength = 20
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnTranPreAcq.AllowDBNull = false
            Me.columnAccPreAcq.AllowDBNull = false
            Me.columnAccPreAcq.MaxLength = 20
            Me.columnVAT.AllowDBNull = false
            Me.columnGSTRevCharge.AllowDBNull = false
            Me.columnKLSESectorName.MaxLength = 150
            Me.columnInternalSectorName.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newv_BoDORDAVIOPositionTrnRow() As v_BoDORDAVIOPositionTrnRow
            Return CType(Me.NewRow,v_BoDORDAVIOPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New v_BoDORDAVIOPositionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(v_BoDORDAVIOPositionTrnRow)
        End Function
        
    End Class
    
End Class
End Namespace
