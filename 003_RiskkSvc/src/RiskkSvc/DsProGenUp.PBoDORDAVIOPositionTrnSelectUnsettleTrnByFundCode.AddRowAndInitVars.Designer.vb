Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow)
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRowDeleting As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRowDeleted As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow(ByVal row As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow( _
                    ByVal SCMM As Double,  _
                    ByVal ExRate As String,  _
                    ByVal qEventTrxID As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal Remarks As String,  _
                    ByVal SettleID As String,  _
                    ByVal SettleGroup As String,  _
                    ByVal qVoucherID As String,  _
                    ByVal MasterBuyID As String,  _
                    ByVal qTranMethod As Short,  _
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
                    ByVal fTranRefPrice As Double,  _
                    ByVal WSPrice As Double,  _
                    ByVal WSYTM As Double,  _
                    ByVal WSProfit As Decimal,  _
                    ByVal WSSettledValue As Decimal,  _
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
                    ByVal TranPreAcq As Decimal,  _
                    ByVal AccPreAcq As String,  _
                    ByVal TranExpenses As Decimal,  _
                    ByVal AccExpenses As String,  _
                    ByVal TranFXGnL As Decimal,  _
                    ByVal AccFXGnL As String,  _
                    ByVal MarriedDeal As String,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal OtherFee As Decimal,  _
                    ByVal VAT As Decimal,  _
                    ByVal VATF As Decimal,  _
                    ByVal SalesTax As Decimal,  _
                    ByVal TransactionLevy As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal CustodianFeeCC As Decimal,  _
                    ByVal CustodianFeeFC As Decimal,  _
                    ByVal CustodianCode As String,  _
                    ByVal CustDebitGL As String,  _
                    ByVal CustCreditGL As String,  _
                    ByVal CustSettleID As String,  _
                    ByVal CustCurrency As String,  _
                    ByVal SettFlag As Short,  _
                    ByVal ReversalFlag As Short,  _
                    ByVal TrialBalanceRef As String,  _
                    ByVal qMasterID As String,  _
                    ByVal qEvtDeclareID As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal CapProcDate As Date,  _
                    ByVal ProcessDate As Date,  _
                    ByVal CrossTrade As Short,  _
                    ByVal ContraTrade As Short,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal ParcelID As String,  _
                    ByVal CshRollOverFlag As Integer,  _
                    ByVal ShortSellStatus As Integer,  _
                    ByVal qInvType As String,  _
                    ByVal BCC As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow
            Dim rowpBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow = CType(Me.NewRow,pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow)
            Dim columnValuesArray() As Object = New Object() {SCMM, ExRate, qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
            rowpBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow)
            Return rowpBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable = CType(MyBase.Clone,pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSCMM = MyBase.Columns("SCMM")
            Me.columnExRate = MyBase.Columns("ExRate")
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
            Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
            Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
