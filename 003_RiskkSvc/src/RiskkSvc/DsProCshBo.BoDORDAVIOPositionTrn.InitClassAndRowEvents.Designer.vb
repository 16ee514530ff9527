Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProCshBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoDORDAVIOPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPositionTrnRow)
        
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
            Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVoucherID)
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
            Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDate)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTranRefPrice)
            Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnWSYTM = New Global.System.Data.DataColumn("WSYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYTM)
            Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSProfit)
            Me.columnWSSettledValue = New Global.System.Data.DataColumn("WSSettledValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSSettledValue)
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
            Me.columnTranPreAcq = New Global.System.Data.DataColumn("TranPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPreAcq)
            Me.columnAccPreAcq = New Global.System.Data.DataColumn("AccPreAcq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPreAcq)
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
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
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
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnCapProcDate = New Global.System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapProcDate)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnContraTrade = New Global.System.Data.DataColumn("ContraTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraTrade)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnCshRollOverFlag = New Global.System.Data.DataColumn("CshRollOverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshRollOverFlag)
            Me.columnShortSellStatus = New Global.System.Data.DataColumn("ShortSellStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortSellStatus)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnAmortYTM = New Global.System.Data.DataColumn("AmortYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortYTM)
            Me.columnBaseMasterUnits = New Global.System.Data.DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseMasterUnits)
            Me.columnExFaceValue = New Global.System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExFaceValue)
            Me.columnVATF = New Global.System.Data.DataColumn("VATF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATF)
            Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnTransactionLevy = New Global.System.Data.DataColumn("TransactionLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionLevy)
            Me.columnCshTrnAccruedValuation = New Global.System.Data.DataColumn("CshTrnAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
            Me.columnParcelAveFlag = New Global.System.Data.DataColumn("ParcelAveFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelAveFlag)
            Me.columnZeroRatePriceOK = New Global.System.Data.DataColumn("ZeroRatePriceOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroRatePriceOK)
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
            Me.columnqVoucherID.AllowDBNull = false
            Me.columnqVoucherID.MaxLength = 40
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
            Me.columnRevDate.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnTranPrice.AllowDBNull = false
            Me.columnfTranRefPrice.AllowDBNull = false
            Me.columnWSPrice.AllowDBNull = false
            Me.columnWSYTM.AllowDBNull = false
            Me.columnWSProfit.AllowDBNull = false
            Me.columnWSSettledValue.AllowDBNull = false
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
            Me.columnTranPreAcq.AllowDBNull = false
            Me.columnAccPreAcq.AllowDBNull = false
            Me.columnAccPreAcq.MaxLength = 20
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
            Me.columnOtherFee.AllowDBNull = false
            Me.columnVAT.AllowDBNull = false
            Me.columnGSTRevCharge.AllowDBNull = false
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
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnqEvtDeclareID.AllowDBNull = false
            Me.columnqEvtDeclareID.MaxLength = 20
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnCapProcDate.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnCrossTrade.AllowDBNull = false
            Me.columnContraTrade.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnCshRollOverFlag.AllowDBNull = false
            Me.columnShortSellStatus.AllowDBNull = false
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columnBCC.AllowDBNull = false
            Me.columnBCC.MaxLength = 2147483647
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnAmortYTM.AllowDBNull = false
            Me.columnBaseMasterUnits.AllowDBNull = false
            Me.columnExFaceValue.AllowDBNull = false
            Me.columnVATF.AllowDBNull = false
            Me.columnSalesTax.AllowDBNull = false
            Me.columnTransactionLevy.AllowDBNull = false
            Me.columnCshTrnAccruedValuation.AllowDBNull = false
            Me.columnParcelAveFlag.AllowDBNull = false
            Me.columnParcelAveFlag.MaxLength = 10
            Me.columnZeroRatePriceOK.AllowDBNull = false
            Me.columnZeroRatePriceOK.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOPositionTrnRow() As BoDORDAVIOPositionTrnRow
            Return CType(Me.NewRow,BoDORDAVIOPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOPositionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoDORDAVIOPositionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPositionTrnRowChanged(Me, New BoDORDAVIOPositionTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoDORDAVIOPositionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPositionTrnRowChanging(Me, New BoDORDAVIOPositionTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoDORDAVIOPositionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPositionTrnRowDeleted(Me, New BoDORDAVIOPositionTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoDORDAVIOPositionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPositionTrnRowDeleting(Me, New BoDORDAVIOPositionTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoDORDAVIOPositionTrnRow(ByVal row As BoDORDAVIOPositionTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
