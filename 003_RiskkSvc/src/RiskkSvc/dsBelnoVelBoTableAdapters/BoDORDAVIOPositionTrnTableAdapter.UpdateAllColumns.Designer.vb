Namespace RiskkSvc.dsBelnoVelBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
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
            If (qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qEventTrxID, String)
            End If
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qTrnCode, String)
            End If
            If (qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProductType")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qProductType, String)
            End If
            If (Remarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remarks")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Remarks, String)
            End If
            If (SettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettleID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SettleID, String)
            End If
            If (SettleGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettleGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SettleGroup, String)
            End If
            If (qVoucherID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qVoucherID")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(qVoucherID, String)
            End If
            If (MasterBuyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MasterBuyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MasterBuyID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qTranMethod, Short)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(qFundCode, String)
            End If
            If (qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCDSAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(qCDSAcc, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TradeDate, Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ValueDate, Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PayDate, Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MaturityDate, Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AccDate, Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RevDate, Date)
            If (qAssetAccType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAssetAccType")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(qAssetAccType, String)
            End If
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(qCPCode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TranPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(fTranRefPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(WSPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(WSYTM, Double)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(WSProfit, Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WSSettledValue, Decimal)
            If (SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SettCurrency, String)
            End If
            If (qBankAccNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qBankAccNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(qBankAccNo, String)
            End If
            If (PaymentEntity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentEntity")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PaymentEntity, String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(qStockCode, String)
            End If
            If (ContractNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContractNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ContractNote, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ExchgRateSF, Double)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TranYTM, Double)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(UnitFaceValue, Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CummFV, Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CostSC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CostFC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CummCost, Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(SCGrossProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(TranSCControl, Decimal)
            If (AccSCControl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccSCControl")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(AccSCControl, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(SCNetProceed, Decimal)
            If (AccSCNetProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccSCNetProceed")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(AccSCNetProceed, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TranProceed, Decimal)
            If (AccProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccProceed")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(AccProceed, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(TranBuyCapital, Decimal)
            If (AccCapital Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccCapital")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(AccCapital, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TranIncome, Decimal)
            If (AccTI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccTI")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(AccTI, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(TranGains, Decimal)
            If (AccGain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccGain")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(AccGain, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(TranAmortAccre, Decimal)
            If (AccAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccAmortAccre")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(AccAmortAccre, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TranPreAcq, Decimal)
            If (AccPreAcq Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccPreAcq")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(AccPreAcq, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(TranExpenses, Decimal)
            If (AccExpenses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccExpenses")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(AccExpenses, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TranFXGnL, Decimal)
            If (AccFXGnL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccFXGnL")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(AccFXGnL, String)
            End If
            If (MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarriedDeal")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(MarriedDeal, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(BrokerageFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ClearingFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(StampDuty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(OtherFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(VAT, Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(VATF, Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(SalesTax, Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(TransactionLevy, Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(GSTRevCharge, Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(CustodianFeeCC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(CustodianFeeFC, Decimal)
            If (CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustodianCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(CustodianCode, String)
            End If
            If (CustDebitGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustDebitGL")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(CustDebitGL, String)
            End If
            If (CustCreditGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustCreditGL")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(CustCreditGL, String)
            End If
            If (CustSettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustSettleID")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(CustSettleID, String)
            End If
            If (CustCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(CustCurrency, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(SettFlag, Short)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(ReversalFlag, Short)
            If (TrialBalanceRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrialBalanceRef")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(TrialBalanceRef, String)
            End If
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(qMasterID, String)
            End If
            If (qEvtDeclareID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEvtDeclareID")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(qEvtDeclareID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PurchaseDate, Date)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(CapProcDate, Date)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ProcessDate, Date)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(CrossTrade, Short)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(ContraTrade, Short)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(LCD, Date)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(NCD, Date)
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(ParcelID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(CshRollOverFlag, Integer)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(ShortSellStatus, Integer)
            If (qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(qInvType, String)
            End If
            If (BCC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BCC")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(BCC, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(DealerKeyInDate, Date)
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(DealerKeyInBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(KeyInDate, Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(KeyInBy, String)
            End If
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_qEventTrxID, String)
            End If
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_qTrnCode, String)
            End If
            If (Original_qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qProductType")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_qProductType, String)
            End If
            If (Original_SettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettleID")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_SettleID, String)
            End If
            If (Original_SettleGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettleGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_SettleGroup, String)
            End If
            If (Original_qVoucherID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qVoucherID")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_qVoucherID, String)
            End If
            If (Original_MasterBuyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MasterBuyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_MasterBuyID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_qTranMethod, Short)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_qFundCode, String)
            End If
            If (Original_qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCDSAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_qCDSAcc, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_TradeDate, Date)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_ValueDate, Date)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_PayDate, Date)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_MaturityDate, Date)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_AccDate, Date)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_RevDate, Date)
            If (Original_qAssetAccType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAssetAccType")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_qAssetAccType, String)
            End If
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_qCPCode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_TranPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_fTranRefPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_WSPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_WSYTM, Double)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_WSProfit, Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_WSSettledValue, Decimal)
            If (Original_SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_SettCurrency, String)
            End If
            If (Original_qBankAccNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qBankAccNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_qBankAccNo, String)
            End If
            If (Original_PaymentEntity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentEntity")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_PaymentEntity, String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_qStockCode, String)
            End If
            If (Original_ContractNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContractNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_ContractNote, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_ExchgRateSF, Double)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_TranYTM, Double)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_UnitFaceValue, Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_CummFV, Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_CostSC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_CostFC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_CummCost, Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_SCGrossProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_TranSCControl, Decimal)
            If (Original_AccSCControl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccSCControl")
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_AccSCControl, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_SCNetProceed, Decimal)
            If (Original_AccSCNetProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccSCNetProceed")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_AccSCNetProceed, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_TranProceed, Decimal)
            If (Original_AccProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccProceed")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_AccProceed, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_TranBuyCapital, Decimal)
            If (Original_AccCapital Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccCapital")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_AccCapital, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_TranIncome, Decimal)
            If (Original_AccTI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccTI")
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_AccTI, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_TranGains, Decimal)
            If (Original_AccGain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccGain")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_AccGain, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_TranAmortAccre, Decimal)
            If (Original_AccAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccAmortAccre")
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_AccAmortAccre, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_TranPreAcq, Decimal)
            If (Original_AccPreAcq Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccPreAcq")
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_AccPreAcq, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_TranExpenses, Decimal)
            If (Original_AccExpenses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccExpenses")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_AccExpenses, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_TranFXGnL, Decimal)
            If (Original_AccFXGnL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccFXGnL")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_AccFXGnL, String)
            End If
            If (Original_MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarriedDeal")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_MarriedDeal, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_BrokerageFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_ClearingFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_StampDuty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_OtherFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_VAT, Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_VATF, Decimal)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_SalesTax, Decimal)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_TransactionLevy, Decimal)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_GSTRevCharge, Decimal)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_CustodianFeeCC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_CustodianFeeFC, Decimal)
            If (Original_CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustodianCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_CustodianCode, String)
            End If
            If (Original_CustDebitGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustDebitGL")
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_CustDebitGL, String)
            End If
            If (Original_CustCreditGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustCreditGL")
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_CustCreditGL, String)
            End If
            If (Original_CustSettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustSettleID")
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_CustSettleID, String)
            End If
            If (Original_CustCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_CustCurrency, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_SettFlag, Short)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_ReversalFlag, Short)
            If (Original_TrialBalanceRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TrialBalanceRef")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_TrialBalanceRef, String)
            End If
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_qMasterID, String)
            End If
            If (Original_qEvtDeclareID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEvtDeclareID")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_qEvtDeclareID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_PurchaseDate, Date)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_CapProcDate, Date)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_ProcessDate, Date)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_CrossTrade, Short)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_ContraTrade, Short)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_LCD, Date)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_NCD, Date)
            If (Original_ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParcelID")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_ParcelID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_CshRollOverFlag, Integer)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_ShortSellStatus, Integer)
            If (Original_qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_qInvType, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_DealerKeyInDate, Date)
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_DealerKeyInBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_KeyInDate, Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_KeyInBy, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class
    
End Namespace
