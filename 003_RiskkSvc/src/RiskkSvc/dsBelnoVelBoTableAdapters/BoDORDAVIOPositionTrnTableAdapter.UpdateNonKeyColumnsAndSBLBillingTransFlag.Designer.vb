Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsBelnoVelBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Original_qEventTrxID As String,  _
                    ByVal Original_qTrnCode As String,  _
                    ByVal Original_qProductType As String,  _
                    ByVal Original_SettleID As String,  _
                    ByVal Original_SettleGroup As String,  _
                    ByVal Original_qVoucherID As String,  _
                    ByVal Original_MasterBuyID As String,  _
                    ByVal Original_qTranMethod As Short,  _
                    ByVal Original_qFundCode As String,  _
                    ByVal Original_qCDSAcc As String,  _
                    ByVal Original_TradeDate As Date,  _
                    ByVal Original_ValueDate As Date,  _
                    ByVal Original_PayDate As Date,  _
                    ByVal Original_MaturityDate As Date,  _
                    ByVal Original_AccDate As Date,  _
                    ByVal Original_RevDate As Date,  _
                    ByVal Original_qAssetAccType As String,  _
                    ByVal Original_qCPCode As String,  _
                    ByVal Original_TranPrice As Double,  _
                    ByVal Original_fTranRefPrice As Double,  _
                    ByVal Original_WSPrice As Double,  _
                    ByVal Original_WSYTM As Double,  _
                    ByVal Original_WSProfit As Decimal,  _
                    ByVal Original_WSSettledValue As Decimal,  _
                    ByVal Original_SettCurrency As String,  _
                    ByVal Original_qBankAccNo As String,  _
                    ByVal Original_PaymentEntity As String,  _
                    ByVal Original_qStockCode As String,  _
                    ByVal Original_ContractNote As String,  _
                    ByVal Original_ExchgRateSF As Double,  _
                    ByVal Original_TranYTM As Double,  _
                    ByVal Original_UnitFaceValue As Decimal,  _
                    ByVal Original_CummFV As Decimal,  _
                    ByVal Original_CostSC As Decimal,  _
                    ByVal Original_CostFC As Decimal,  _
                    ByVal Original_CummCost As Decimal,  _
                    ByVal Original_SCGrossProceed As Decimal,  _
                    ByVal Original_TranSCControl As Decimal,  _
                    ByVal Original_AccSCControl As String,  _
                    ByVal Original_SCNetProceed As Decimal,  _
                    ByVal Original_AccSCNetProceed As String,  _
                    ByVal Original_TranProceed As Decimal,  _
                    ByVal Original_AccProceed As String,  _
                    ByVal Original_TranBuyCapital As Decimal,  _
                    ByVal Original_AccCapital As String,  _
                    ByVal Original_TranIncome As Decimal,  _
                    ByVal Original_AccTI As String,  _
                    ByVal Original_TranGains As Decimal,  _
                    ByVal Original_AccGain As String,  _
                    ByVal Original_TranAmortAccre As Decimal,  _
                    ByVal Original_AccAmortAccre As String,  _
                    ByVal Original_TranPreAcq As Decimal,  _
                    ByVal Original_AccPreAcq As String,  _
                    ByVal Original_TranExpenses As Decimal,  _
                    ByVal Original_AccExpenses As String,  _
                    ByVal Original_TranFXGnL As Decimal,  _
                    ByVal Original_AccFXGnL As String,  _
                    ByVal Original_MarriedDeal As String,  _
                    ByVal Original_BrokerageFee As Decimal,  _
                    ByVal Original_ClearingFee As Decimal,  _
                    ByVal Original_StampDuty As Decimal,  _
                    ByVal Original_OtherFee As Decimal,  _
                    ByVal Original_VAT As Decimal,  _
                    ByVal Original_VATF As Decimal,  _
                    ByVal Original_SalesTax As Decimal,  _
                    ByVal Original_TransactionLevy As Decimal,  _
                    ByVal Original_GSTRevCharge As Decimal,  _
                    ByVal Original_CustodianFeeCC As Decimal,  _
                    ByVal Original_CustodianFeeFC As Decimal,  _
                    ByVal Original_CustodianCode As String,  _
                    ByVal Original_CustDebitGL As String,  _
                    ByVal Original_CustCreditGL As String,  _
                    ByVal Original_CustSettleID As String,  _
                    ByVal Original_CustCurrency As String,  _
                    ByVal Original_SettFlag As Short,  _
                    ByVal Original_ReversalFlag As Short,  _
                    ByVal Original_TrialBalanceRef As String,  _
                    ByVal Original_qMasterID As String,  _
                    ByVal Original_qEvtDeclareID As String,  _
                    ByVal Original_PurchaseDate As Date,  _
                    ByVal Original_CapProcDate As Date,  _
                    ByVal Original_ProcessDate As Date,  _
                    ByVal Original_CrossTrade As Short,  _
                    ByVal Original_ContraTrade As Short,  _
                    ByVal Original_LCD As Date,  _
                    ByVal Original_NCD As Date,  _
                    ByVal Original_ParcelID As String,  _
                    ByVal Original_CshRollOverFlag As Integer,  _
                    ByVal Original_ShortSellStatus As Integer,  _
                    ByVal Original_qInvType As String,  _
                    ByVal Original_DealerKeyInDate As Date,  _
                    ByVal Original_DealerKeyInBy As String,  _
                    ByVal Original_KeyInDate As Date,  _
                    ByVal Original_KeyInBy As String) As Integer
            Return Me.Update(Original_qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, Original_qEventTrxID, Original_qTrnCode, Original_qProductType, Original_SettleID, Original_SettleGroup, Original_qVoucherID, Original_MasterBuyID, Original_qTranMethod, Original_qFundCode, Original_qCDSAcc, Original_TradeDate, Original_ValueDate, Original_PayDate, Original_MaturityDate, Original_AccDate, Original_RevDate, Original_qAssetAccType, Original_qCPCode, Original_TranPrice, Original_fTranRefPrice, Original_WSPrice, Original_WSYTM, Original_WSProfit, Original_WSSettledValue, Original_SettCurrency, Original_qBankAccNo, Original_PaymentEntity, Original_qStockCode, Original_ContractNote, Original_ExchgRateSF, Original_TranYTM, Original_UnitFaceValue, Original_CummFV, Original_CostSC, Original_CostFC, Original_CummCost, Original_SCGrossProceed, Original_TranSCControl, Original_AccSCControl, Original_SCNetProceed, Original_AccSCNetProceed, Original_TranProceed, Original_AccProceed, Original_TranBuyCapital, Original_AccCapital, Original_TranIncome, Original_AccTI, Original_TranGains, Original_AccGain, Original_TranAmortAccre, Original_AccAmortAccre, Original_TranPreAcq, Original_AccPreAcq, Original_TranExpenses, Original_AccExpenses, Original_TranFXGnL, Original_AccFXGnL, Original_MarriedDeal, Original_BrokerageFee, Original_ClearingFee, Original_StampDuty, Original_OtherFee, Original_VAT, Original_VATF, Original_SalesTax, Original_TransactionLevy, Original_GSTRevCharge, Original_CustodianFeeCC, Original_CustodianFeeFC, Original_CustodianCode, Original_CustDebitGL, Original_CustCreditGL, Original_CustSettleID, Original_CustCurrency, Original_SettFlag, Original_ReversalFlag, Original_TrialBalanceRef, Original_qMasterID, Original_qEvtDeclareID, Original_PurchaseDate, Original_CapProcDate, Original_ProcessDate, Original_CrossTrade, Original_ContraTrade, Original_LCD, Original_NCD, Original_ParcelID, Original_CshRollOverFlag, Original_ShortSellStatus, Original_qInvType, Original_DealerKeyInDate, Original_DealerKeyInBy, Original_KeyInDate, Original_KeyInBy)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateSBLBillingTransFlag(ByVal iFlag As Integer, ByVal StockCode As String, ByVal CPCode As String, ByVal TradeDate As Date) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(iFlag,Integer)
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                command.Parameters(1).Value = CType(StockCode,String)
            End If
            If (CPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CPCode")
            Else
                command.Parameters(2).Value = CType(CPCode,String)
            End If
            command.Parameters(3).Value = CType(TradeDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
