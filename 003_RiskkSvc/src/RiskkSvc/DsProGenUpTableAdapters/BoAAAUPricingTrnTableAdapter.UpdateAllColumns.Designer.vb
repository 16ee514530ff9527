Namespace RiskkSvc.DsProGenUpTableAdapters
    
    Partial Public Class BoAAAUPricingTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal LastValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal SellPrice As Decimal,  _
                    ByVal ValPrice As Decimal,  _
                    ByVal ValPriceBF As Decimal,  _
                    ByVal ValPriceB4Dist As Decimal,  _
                    ByVal GrossPerfFeePrice As Decimal,  _
                    ByVal HWM As Decimal,  _
                    ByVal HWMDate As Date,  _
                    ByVal SecReturn As Decimal,  _
                    ByVal BenchReturn As Decimal,  _
                    ByVal PriceChange As Decimal,  _
                    ByVal PriceChangeChk As Decimal,  _
                    ByVal CshFXNGainBF As Decimal,  _
                    ByVal CshFXNGain As Decimal,  _
                    ByVal TranPnL As Decimal,  _
                    ByVal UnrealisedGains As Decimal,  _
                    ByVal NAVBF As Decimal,  _
                    ByVal ManJournal As Decimal,  _
                    ByVal CheckZero As Decimal,  _
                    ByVal FaceValueBF As Decimal,  _
                    ByVal FaceValue As Decimal,  _
                    ByVal FaceValueTran As Decimal,  _
                    ByVal SecCostBF As Decimal,  _
                    ByVal SecCost As Decimal,  _
                    ByVal SecCostTran As Decimal,  _
                    ByVal CheckZeroAll As Decimal,  _
                    ByVal CheckTB As Decimal,  _
                    ByVal CheckBS As Decimal,  _
                    ByVal CheckBFTB As Decimal,  _
                    ByVal CheckVal As Integer,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal TotalUnitsBF As Decimal,  _
                    ByVal UnitsCreated As Decimal,  _
                    ByVal UnitsReInvest As Decimal,  _
                    ByVal UnitsRedeem As Decimal,  _
                    ByVal UnitsBonus As Decimal,  _
                    ByVal DollarCreated As Decimal,  _
                    ByVal DollarReinvest As Decimal,  _
                    ByVal DollarRedeem As Decimal,  _
                    ByVal DollarBonus As Decimal,  _
                    ByVal GAV As Decimal,  _
                    ByVal GAVx As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal NAVx As Decimal,  _
                    ByVal NAVAdj As Decimal,  _
                    ByVal EquityLoc As Decimal,  _
                    ByVal EquityFXN As Decimal,  _
                    ByVal BondLoc As Decimal,  _
                    ByVal BondFXN As Decimal,  _
                    ByVal Trusts As Decimal,  _
                    ByVal Repo As Decimal,  _
                    ByVal DevMV As Decimal,  _
                    ByVal OthersMV As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal CashFX As Decimal,  _
                    ByVal TradeDebtor As Decimal,  _
                    ByVal TradeCreditor As Decimal,  _
                    ByVal MngtDebtor As Decimal,  _
                    ByVal MngtCreditor As Decimal,  _
                    ByVal DivAccrual As Decimal,  _
                    ByVal DivTaxRec As Decimal,  _
                    ByVal OthDebtor As Decimal,  _
                    ByVal OthCreditor As Decimal,  _
                    ByVal ProTax As Decimal,  _
                    ByVal ProDefTax As Decimal,  _
                    ByVal ProDistri As Decimal,  _
                    ByVal Others As Decimal,  _
                    ByVal SumCF As Decimal,  _
                    ByVal MngFeeBF As Decimal,  _
                    ByVal MngRebateBF As Decimal,  _
                    ByVal TrusteeFeeBF As Decimal,  _
                    ByVal AuditorFeeBF As Decimal,  _
                    ByVal CustodianFeeBF As Decimal,  _
                    ByVal BrokerageFeeBF As Decimal,  _
                    ByVal OthCharges1BF As Decimal,  _
                    ByVal OthCharges2BF As Decimal,  _
                    ByVal LicensesFeesBF As Decimal,  _
                    ByVal PerfFeeBF As Decimal,  _
                    ByVal GSTRevChargeBF As Decimal,  _
                    ByVal MngFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal OneDayMngRebate As Decimal,  _
                    ByVal Distribution As Decimal,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal AuditorFee As Decimal,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal OneDayCustodianFee As Decimal,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal OneDayBrokerageFee As Decimal,  _
                    ByVal OthCharges1 As Decimal,  _
                    ByVal OthCharges2 As Decimal,  _
                    ByVal LicensesFees As Decimal,  _
                    ByVal PerfFee As Decimal,  _
                    ByVal PerfFeeC As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal GSTMngFee As Decimal,  _
                    ByVal GSTTrusteeFee As Decimal,  _
                    ByVal GSTAuditorFee As Decimal,  _
                    ByVal GSTCustodianFee As Decimal,  _
                    ByVal GSTBrokerageFee As Decimal,  _
                    ByVal GSTOthCharges1 As Decimal,  _
                    ByVal GSTOthCharges2 As Decimal,  _
                    ByVal GSTLicensesFees As Decimal,  _
                    ByVal GSTPerfFee As Decimal,  _
                    ByVal GSTPerfFeeC As Decimal,  _
                    ByVal TaxAllowExp As Decimal,  _
                    ByVal TaxGrossIncomeChrg As Decimal,  _
                    ByVal TaxAggregrateGrossInc As Decimal,  _
                    ByVal TaxInc As Decimal,  _
                    ByVal TaxIncToday As Decimal,  _
                    ByVal TaxDefToday As Decimal,  _
                    ByVal FXDivDebtors As Decimal,  _
                    ByVal FXDebtors As Decimal,  _
                    ByVal FXCreditors As Decimal,  _
                    ByVal TaxRate As Decimal,  _
                    ByVal MngFeeRate As String,  _
                    ByVal TrusteeFeeRate As String,  _
                    ByVal AuditorFeeAmt As Decimal,  _
                    ByVal CustodianFeeRate As String,  _
                    ByVal CustodianFeeAmt As Decimal,  _
                    ByVal BrokerageFeeRate As String,  _
                    ByVal OthCharges1Rate As String,  _
                    ByVal OthCharges2Rate As Decimal,  _
                    ByVal LicenseFeeRate As String,  _
                    ByVal PerfFeeRate As Decimal,  _
                    ByVal HurdleRate As Decimal,  _
                    ByVal GSTFeeRate As Decimal,  _
                    ByVal OtherFeeAmt As Decimal,  _
                    ByVal MinTrusteeFeeAmt As Decimal,  _
                    ByVal BenchmarkIndex As String,  _
                    ByVal BuySellDiff As Decimal,  _
                    ByVal FeeCalcMethod As String,  _
                    ByVal TaxCalcMethod As String,  _
                    ByVal RebateMethod As String,  _
                    ByVal UnitCreationMethod As String,  _
                    ByVal PerfFeeCalcMethod As String,  _
                    ByVal UnitCreationSettLag As Integer,  _
                    ByVal UnitCancellationSettLag As Integer,  _
                    ByVal CloseFlag As String,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal OvrMngFee As Decimal,  _
                    ByVal OvrMngRebate As Decimal,  _
                    ByVal OvrTrusteeFee As Decimal,  _
                    ByVal OvrCustodianFee As Decimal,  _
                    ByVal OvrTaxIncToday As Decimal,  _
                    ByVal OvrTaxDefToday As Decimal,  _
                    ByVal OvrDistribution As Decimal,  _
                    ByVal OvrAuditorFee As Decimal,  _
                    ByVal OvrOthCharges1 As Decimal,  _
                    ByVal OvrOthCharges2 As Decimal,  _
                    ByVal OvrLicenseFee As Decimal,  _
                    ByVal OvrGSTRevCharge As Decimal,  _
                    ByVal OvrBrokerageFee As Decimal,  _
                    ByVal OvrPerfFee As Decimal,  _
                    ByVal OvrPerfFeeC As Decimal,  _
                    ByVal OvrBuyPrice As Decimal,  _
                    ByVal OvrMCR As Double,  _
                    ByVal GSTFlagMngFee As Boolean,  _
                    ByVal GSTFlagTrusteeFee As Boolean,  _
                    ByVal GSTFlagCustodianFee As Boolean,  _
                    ByVal GSTFlagAuditorFee As Boolean,  _
                    ByVal GSTFlagOthCharges1 As Boolean,  _
                    ByVal GSTFlagOthCharges2 As Boolean,  _
                    ByVal GSTFlagLicenseFee As Boolean,  _
                    ByVal GSTFlagBrokerageFee As Boolean,  _
                    ByVal GSTFlagPerfFee As Boolean,  _
                    ByVal GSTFlagPerfFeeC As Boolean,  _
                    ByVal DistriStatus As String,  _
                    ByVal ExtFlag As Short,  _
                    ByVal CalcFlag As Boolean,  _
                    ByVal RefFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal UnitRatio As Double,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UPMethod As Short,  _
                    ByVal LastCalculation As Date,  _
                    ByVal Remarks As String,  _
                    ByVal PublishPriceRoundOption As String,  _
                    ByVal BCC As String,  _
                    ByVal OvrHWM As Decimal,  _
                    ByVal OvrHWMDate As Date,  _
                    ByVal CrCnFXGainInClass As String,  _
                    ByVal EqualCreditAmt As Decimal,  _
                    ByVal EqualCreditUnit As Decimal,  _
                    ByVal ContRedeemAmt As Decimal,  _
                    ByVal ContRedeemUnit As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal Original_qValDate As Date,  _
                    ByVal Original_qFundCode As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qValDate,Date)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qFundCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LastValDate,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Frequency,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BuyPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SellPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ValPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ValPriceBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ValPriceB4Dist,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(GrossPerfFeePrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(HWM,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(HWMDate,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SecReturn,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BenchReturn,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PriceChange,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PriceChangeChk,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CshFXNGainBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CshFXNGain,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TranPnL,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(UnrealisedGains,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NAVBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ManJournal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CheckZero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(FaceValueBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(FaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(FaceValueTran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SecCostBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SecCost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SecCostTran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CheckZeroAll,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CheckTB,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CheckBS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CheckBFTB,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CheckVal,Integer)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TotalUnits,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TotalUnitsBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(UnitsCreated,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(UnitsReInvest,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(UnitsRedeem,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(UnitsBonus,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DollarCreated,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DollarReinvest,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DollarRedeem,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DollarBonus,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(GAV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(GAVx,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(NAV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(NAVx,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(NAVAdj,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(EquityLoc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(EquityFXN,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(BondLoc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(BondFXN,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Trusts,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Repo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DevMV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(OthersMV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Cash,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CashFX,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(TradeDebtor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(TradeCreditor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(MngtDebtor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(MngtCreditor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DivAccrual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(DivTaxRec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(OthDebtor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(OthCreditor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(ProTax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ProDefTax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(ProDistri,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Others,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(SumCF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(MngFeeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(MngRebateBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(TrusteeFeeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(AuditorFeeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(CustodianFeeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(BrokerageFeeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(OthCharges1BF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(OthCharges2BF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(LicensesFeesBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PerfFeeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(GSTRevChargeBF,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(MngFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(MngRebate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(OneDayMngRebate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Distribution,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(TrusteeFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(AuditorFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(CustodianFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(OneDayCustodianFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(BrokerageFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(OneDayBrokerageFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(OthCharges1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(OthCharges2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(LicensesFees,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(PerfFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PerfFeeC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(GSTRevCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(GSTMngFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(GSTTrusteeFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(GSTAuditorFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(GSTCustodianFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(GSTBrokerageFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(GSTOthCharges1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(GSTOthCharges2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(GSTLicensesFees,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(GSTPerfFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(GSTPerfFeeC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(TaxAllowExp,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(TaxGrossIncomeChrg,Decimal)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(TaxAggregrateGrossInc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(TaxInc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(TaxIncToday,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(TaxDefToday,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(FXDivDebtors,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(FXDebtors,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(FXCreditors,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(TaxRate,Decimal)
            If (MngFeeRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MngFeeRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(MngFeeRate,String)
            End If
            If (TrusteeFeeRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrusteeFeeRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(TrusteeFeeRate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(AuditorFeeAmt,Decimal)
            If (CustodianFeeRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustodianFeeRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(CustodianFeeRate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(CustodianFeeAmt,Decimal)
            If (BrokerageFeeRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrokerageFeeRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(BrokerageFeeRate,String)
            End If
            If (OthCharges1Rate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OthCharges1Rate")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(OthCharges1Rate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(OthCharges2Rate,Decimal)
            If (LicenseFeeRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LicenseFeeRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(LicenseFeeRate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(PerfFeeRate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(HurdleRate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(GSTFeeRate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(OtherFeeAmt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(MinTrusteeFeeAmt,Decimal)
            If (BenchmarkIndex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BenchmarkIndex")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(BenchmarkIndex,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(BuySellDiff,Decimal)
            If (FeeCalcMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FeeCalcMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(FeeCalcMethod,String)
            End If
            If (TaxCalcMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxCalcMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(TaxCalcMethod,String)
            End If
            If (RebateMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RebateMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(RebateMethod,String)
            End If
            If (UnitCreationMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UnitCreationMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(UnitCreationMethod,String)
            End If
            If (PerfFeeCalcMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PerfFeeCalcMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(PerfFeeCalcMethod,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(UnitCreationSettLag,Integer)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(UnitCancellationSettLag,Integer)
            If (CloseFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloseFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(CloseFlag,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(PubPriceRnding,Integer)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(OvrMngFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(OvrMngRebate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(OvrTrusteeFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(OvrCustodianFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(OvrTaxIncToday,Decimal)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(OvrTaxDefToday,Decimal)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(OvrDistribution,Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(OvrAuditorFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(OvrOthCharges1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(OvrOthCharges2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(OvrLicenseFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(OvrGSTRevCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(OvrBrokerageFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(OvrPerfFee,Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(OvrPerfFeeC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(OvrBuyPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(OvrMCR,Double)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(GSTFlagMngFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(GSTFlagTrusteeFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(GSTFlagCustodianFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(GSTFlagAuditorFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(GSTFlagOthCharges1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(GSTFlagOthCharges2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(GSTFlagLicenseFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(GSTFlagBrokerageFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(GSTFlagPerfFee,Boolean)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(GSTFlagPerfFeeC,Boolean)
            If (DistriStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DistriStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(DistriStatus,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(ExtFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(CalcFlag,Boolean)
            If (RefFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RefFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(RefFundCode,String)
            End If
            If (qCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(qCurrencyCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(UnitRatio,Double)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(ExchgRate,Double)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(UPMethod,Short)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(LastCalculation,Date)
            If (Remarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remarks")
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Remarks,String)
            End If
            If (PublishPriceRoundOption Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PublishPriceRoundOption")
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(PublishPriceRoundOption,String)
            End If
            If (BCC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BCC")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(BCC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(OvrHWM,Decimal)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(OvrHWMDate,Date)
            If (CrCnFXGainInClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrCnFXGainInClass")
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(CrCnFXGainInClass,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(EqualCreditAmt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(EqualCreditUnit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(ContRedeemAmt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(ContRedeemUnit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_qValDate,Date)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_qFundCode,String)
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
        
    End Class
    
End Namespace
