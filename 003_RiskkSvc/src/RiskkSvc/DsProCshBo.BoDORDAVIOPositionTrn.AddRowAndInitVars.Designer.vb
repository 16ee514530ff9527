Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProCshBo
    Inherits Global.System.Data.DataSet

    Partial Public Class BoDORDAVIOPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPositionTrnRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event BoDORDAVIOPositionTrnRowChanging As BoDORDAVIOPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event BoDORDAVIOPositionTrnRowChanged As BoDORDAVIOPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event BoDORDAVIOPositionTrnRowDeleting As BoDORDAVIOPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event BoDORDAVIOPositionTrnRowDeleted As BoDORDAVIOPositionTrnRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Sub AddBoDORDAVIOPositionTrnRow(ByVal row As BoDORDAVIOPositionTrnRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Function AddBoDORDAVIOPositionTrnRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal AmortYTM As Double, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String) As BoDORDAVIOPositionTrnRow
            Dim rowBoDORDAVIOPositionTrnRow As BoDORDAVIOPositionTrnRow = CType(Me.NewRow, BoDORDAVIOPositionTrnRow)
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, AmortYTM, BaseMasterUnits, ExFaceValue, VATF, SalesTax, TransactionLevy, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK}
            rowBoDORDAVIOPositionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoDORDAVIOPositionTrnRow)
            Return rowBoDORDAVIOPositionTrnRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As BoDORDAVIOPositionTrnRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}), BoDORDAVIOPositionTrnRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOPositionTrnDataTable = CType(MyBase.Clone, BoDORDAVIOPositionTrnDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOPositionTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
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
            Me.columnAmortYTM = MyBase.Columns("AmortYTM")
            Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
            Me.columnVATF = MyBase.Columns("VATF")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnTransactionLevy = MyBase.Columns("TransactionLevy")
            Me.columnCshTrnAccruedValuation = MyBase.Columns("CshTrnAccruedValuation")
            Me.columnParcelAveFlag = MyBase.Columns("ParcelAveFlag")
            Me.columnZeroRatePriceOK = MyBase.Columns("ZeroRatePriceOK")
        End Sub

    End Class

End Class
End Namespace
