Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsBelnoVelBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_BoDORDAVIOPositionTrnXtraDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_BoDORDAVIOPositionTrnXtraRow)
        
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
        
        Private columnMonthEndDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addv_BoDORDAVIOPositionTrnXtraRow( _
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
                    ByVal KeyInBy As String,  _
                    ByVal MonthEndDate As Date) As v_BoDORDAVIOPositionTrnXtraRow
            Dim rowv_BoDORDAVIOPositionTrnXtraRow As v_BoDORDAVIOPositionTrnXtraRow = CType(Me.NewRow,v_BoDORDAVIOPositionTrnXtraRow)
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, MonthEndDate}
            rowv_BoDORDAVIOPositionTrnXtraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowv_BoDORDAVIOPositionTrnXtraRow)
            Return rowv_BoDORDAVIOPositionTrnXtraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As v_BoDORDAVIOPositionTrnXtraRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),v_BoDORDAVIOPositionTrnXtraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As v_BoDORDAVIOPositionTrnXtraDataTable = CType(MyBase.Clone,v_BoDORDAVIOPositionTrnXtraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New v_BoDORDAVIOPositionTrnXtraDataTable()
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
            Me.columnMonthEndDate = MyBase.Columns("MonthEndDate")
        End Sub
        
    End Class
    
End Class
End Namespace
