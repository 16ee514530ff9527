Namespace RiskkSvc.DsProGenBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SettMode As String, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qEventTrxID As String) As Integer
            If (qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qEventTrxID,String)
            End If
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qTrnCode,String)
            End If
            If (qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProductType")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qProductType,String)
            End If
            If (Remarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remarks")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Remarks,String)
            End If
            If (SettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettleID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SettleID,String)
            End If
            If (SettleGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettleGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SettleGroup,String)
            End If
            If (qVoucherID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qVoucherID")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(qVoucherID,String)
            End If
            If (MasterBuyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MasterBuyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MasterBuyID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qTranMethod,Short)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(qFundCode,String)
            End If
            If (qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCDSAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(qCDSAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TradeDate,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ValueDate,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PayDate,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MaturityDate,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AccDate,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RevDate,Date)
            If (qAssetAccType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAssetAccType")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(qAssetAccType,String)
            End If
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(qCPCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TranPrice,Double)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(fTranRefPrice,Double)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(WSPrice,Double)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(WSYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(WSProfit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WSSettledValue,Decimal)
            If (SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SettCurrency,String)
            End If
            If (qBankAccNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qBankAccNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(qBankAccNo,String)
            End If
            If (PaymentEntity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentEntity")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PaymentEntity,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(qStockCode,String)
            End If
            If (ContractNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContractNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ContractNote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ExchgRateSF,Double)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TranYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SellYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(AmortYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CummFV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BaseMasterUnits,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ExFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CostSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CostFC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(CummCost,Decimal)
            If (SettMode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettMode")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SettMode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SCGrossProceed,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SCTranNetProceed,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(TranSCControl,Decimal)
            If (AccSCControl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccSCControl")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(AccSCControl,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SCNetProceed,Decimal)
            If (AccSCNetProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccSCNetProceed")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(AccSCNetProceed,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(TranProceed,Decimal)
            If (AccProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccProceed")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(AccProceed,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(TranBuyCapital,Decimal)
            If (AccCapital Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccCapital")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(AccCapital,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TranIncome,Decimal)
            If (AccTI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccTI")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(AccTI,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(TranGains,Decimal)
            If (AccGain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccGain")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(AccGain,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TranAmortAccre,Decimal)
            If (AccAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccAmortAccre")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(AccAmortAccre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(TranPreAcq,Decimal)
            If (AccPreAcq Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccPreAcq")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(AccPreAcq,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(TranExpenses,Decimal)
            If (AccExpenses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccExpenses")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(AccExpenses,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(TranFXGnL,Decimal)
            If (AccFXGnL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccFXGnL")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(AccFXGnL,String)
            End If
            If (MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarriedDeal")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(MarriedDeal,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(BrokerageFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ClearingFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(StampDuty,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(OtherFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(VAT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(VATF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(SalesTax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(TransactionLevy,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(GSTRevCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(CustodianFeeCC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(CustodianFeeFC,Decimal)
            If (CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustodianCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(CustodianCode,String)
            End If
            If (CustDebitGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustDebitGL")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(CustDebitGL,String)
            End If
            If (CustCreditGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustCreditGL")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(CustCreditGL,String)
            End If
            If (CustSettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustSettleID")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(CustSettleID,String)
            End If
            If (CustCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(CustCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(SettFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ReversalFlag,Short)
            If (TrialBalanceRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrialBalanceRef")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(TrialBalanceRef,String)
            End If
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(qMasterID,String)
            End If
            If (qEvtDeclareID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEvtDeclareID")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(qEvtDeclareID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(PurchaseDate,Date)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(CapProcDate,Date)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(ProcessDate,Date)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(CrossTrade,Short)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(ContraTrade,Short)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(LCD,Date)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(NCD,Date)
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(ParcelID,String)
            End If
            If (SellParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SellParcelID")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(SellParcelID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(CshRollOverFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(ShortSellStatus,Integer)
            If (qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(qInvType,String)
            End If
            If (BCC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BCC")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(BCC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(CshTrnAccruedValuation,Integer)
            If (ParcelAveFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelAveFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(ParcelAveFlag,String)
            End If
            If (ZeroRatePriceOK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ZeroRatePriceOK")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(ZeroRatePriceOK,String)
            End If
            If (ValMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ValMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(ValMethod,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(RecalcTran,Short)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(DealerKeyInDate,Date)
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(DealerKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(KeyInBy,String)
            End If
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_qEventTrxID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SettMode As String, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qEventTrxID As String) As Integer
            Return Me.Update(Original_qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranNetProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, Original_qEventTrxID)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetAllFXCost(ByVal ValDate As Global.System.Nullable(Of Date), ByVal FundCode As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (ValDate.HasValue = true) Then
                command.Parameters(1).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetALLFXMtm(ByVal ValDate As Global.System.Nullable(Of Date), ByVal FundCode As String, ByVal GlobalID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (ValDate.HasValue = true) Then
                command.Parameters(1).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            If (GlobalID Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(GlobalID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDebFXCost(ByVal ValDate As Global.System.Nullable(Of Date), ByVal FundCode As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(42)
            If (ValDate.HasValue = true) Then
                command.Parameters(1).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDebFXMtm(ByVal ValDate As Global.System.Nullable(Of Date), ByVal FundCode As String, ByVal GlobalID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(43)
            If (ValDate.HasValue = true) Then
                command.Parameters(1).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            If (GlobalID Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(GlobalID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDivFXCost(ByVal ValDate As Global.System.Nullable(Of Date), ByVal FundCode As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(44)
            If (ValDate.HasValue = true) Then
                command.Parameters(1).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDivFXMtm(ByVal ValDate As Global.System.Nullable(Of Date), ByVal FundCode As String, ByVal GlobalID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(45)
            If (ValDate.HasValue = true) Then
                command.Parameters(1).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            If (GlobalID Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(GlobalID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
