Namespace RiskkSvc
Partial Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoDORDAVIOPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPositionTrnRow)
        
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
        
        Private columnSellYTM As Global.System.Data.DataColumn
        
        Private columnAmortYTM As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCummFV As Global.System.Data.DataColumn
        
        Private columnBaseMasterUnits As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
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
        
        Private columnSellParcelID As Global.System.Data.DataColumn
        
        Private columnCshRollOverFlag As Global.System.Data.DataColumn
        
        Private columnShortSellStatus As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        Private columnCshTrnAccruedValuation As Global.System.Data.DataColumn
        
        Private columnParcelAveFlag As Global.System.Data.DataColumn
        
        Private columnZeroRatePriceOK As Global.System.Data.DataColumn
        
        Private columnValMethod As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnSettMode As Global.System.Data.DataColumn
        
        Private columnSCTranNetProceed As Global.System.Data.DataColumn
        
        Private columnRecalcTran As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As BoDORDAVIOPositionTrnRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),BoDORDAVIOPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOPositionTrnDataTable = CType(MyBase.Clone,BoDORDAVIOPositionTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOPositionTrnDataTable()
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
            Me.columnqVoucherID = MyBase.Columns("qVoucherID")
            Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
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
            Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
            Me.columnWSPrice = MyBase.Columns("WSPrice")
            Me.columnWSYTM = MyBase.Columns("WSYTM")
            Me.columnWSProfit = MyBase.Columns("WSProfit")
            Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnContractNote = MyBase.Columns("ContractNote")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnTranYTM = MyBase.Columns("TranYTM")
            Me.columnSellYTM = MyBase.Columns("SellYTM")
            Me.columnAmortYTM = MyBase.Columns("AmortYTM")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCummFV = MyBase.Columns("CummFV")
            Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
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
            Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
            Me.columnAccPreAcq = MyBase.Columns("AccPreAcq")
            Me.columnTranExpenses = MyBase.Columns("TranExpenses")
            Me.columnAccExpenses = MyBase.Columns("AccExpenses")
            Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
            Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
            Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnVATF = MyBase.Columns("VATF")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnTransactionLevy = MyBase.Columns("TransactionLevy")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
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
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnCapProcDate = MyBase.Columns("CapProcDate")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnContraTrade = MyBase.Columns("ContraTrade")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnSellParcelID = MyBase.Columns("SellParcelID")
            Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
            Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnCshTrnAccruedValuation = MyBase.Columns("CshTrnAccruedValuation")
            Me.columnParcelAveFlag = MyBase.Columns("ParcelAveFlag")
            Me.columnZeroRatePriceOK = MyBase.Columns("ZeroRatePriceOK")
            Me.columnValMethod = MyBase.Columns("ValMethod")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnSettMode = MyBase.Columns("SettMode")
            Me.columnSCTranNetProceed = MyBase.Columns("SCTranNetProceed")
            Me.columnRecalcTran = MyBase.Columns("RecalcTran")
        End Sub
        
    End Class
    
End Class
End Namespace
