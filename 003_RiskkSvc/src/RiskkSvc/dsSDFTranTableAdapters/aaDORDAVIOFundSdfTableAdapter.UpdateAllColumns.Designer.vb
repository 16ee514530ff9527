Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOFundSdfTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal qFundCode As String,  _
                    ByVal FundPrefix As String,  _
                    ByVal FundPrefixMap As String,  _
                    ByVal FundName As String,  _
                    ByVal FundDesc As String,  _
                    ByVal BNDSource As Short,  _
                    ByVal EQTSource As Short,  _
                    ByVal DEVSource As Short,  _
                    ByVal FXSource As Short,  _
                    ByVal FundCurrency As String,  _
                    ByVal PaymentEntityLoc As String,  _
                    ByVal PaymentEntityFor As String,  _
                    ByVal ForeignLiquidityCurr As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal ADI As String,  _
                    ByVal ADINo As String,  _
                    ByVal EqtMonitorFlag As Short,  _
                    ByVal BndMonitorFlag As Short,  _
                    ByVal FundPaidUpCapital As Double,  _
                    ByVal MgsFlag As Short,  _
                    ByVal qCDSAcc As String,  _
                    ByVal FinanceYrStart As Date,  _
                    ByVal FinanceYrEnd As Date,  _
                    ByVal NomFinanceYrEnd As Date,  _
                    ByVal InactiveDate As Date,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal qCshCPGroup As String,  _
                    ByVal MaxTenor As Integer,  _
                    ByVal SMFIslamic As Short,  _
                    ByVal LimitGrp As Short,  _
                    ByVal PrintPageFlag As Short,  _
                    ByVal p1 As Double,  _
                    ByVal p3 As Double,  _
                    ByVal CreditLimit As Short,  _
                    ByVal qFundType As Short,  _
                    ByVal BndInLimit As Double,  _
                    ByVal Inactive As Short,  _
                    ByVal qCompanyID As String,  _
                    ByVal FundSortIndex As Integer,  _
                    ByVal SpecialValuation As Short,  _
                    ByVal ManagementFee As String,  _
                    ByVal TrusteeFee As String,  _
                    ByVal ForeignFlag As Short,  _
                    ByVal UTFlag As Short,  _
                    ByVal FG1 As String,  _
                    ByVal FG2 As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal Address As String,  _
                    ByVal qCity As String,  _
                    ByVal PostCode As String,  _
                    ByVal qState As String,  _
                    ByVal qCountry As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal IC As String,  _
                    ByVal KWSPCode As String,  _
                    ByVal qIndexBenchmark As String,  _
                    ByVal qIndexBenchmarkPlus As Double,  _
                    ByVal StampDutyFlag As Integer,  _
                    ByVal Islamic As Integer,  _
                    ByVal ValuationMethod As Integer,  _
                    ByVal FWDValuMethod As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qModalCode As String,  _
                    ByVal BondProcess As Integer,  _
                    ByVal BondTrnMethod As Integer,  _
                    ByVal EQTProcess As Integer,  _
                    ByVal ExtBnkAcc As String,  _
                    ByVal PayMgtFeeFlag As Integer,  _
                    ByVal PayOthFeeFlag As Integer,  _
                    ByVal HiddenName1 As String,  _
                    ByVal HiddenName2 As String,  _
                    ByVal HiddenAdd1 As String,  _
                    ByVal HiddenAdd2 As String,  _
                    ByVal HiddenAdd3 As String,  _
                    ByVal UPCapSettLeg As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal ExpFlag As Boolean,  _
                    ByVal GSTExpFlag As Boolean,  _
                    ByVal MonitorFlag As Short,  _
                    ByVal RollEOYFlag As Short,  _
                    ByVal SkipLimitCheck As Boolean,  _
                    ByVal FundCountryID As String,  _
                    ByVal MaxPriceRise As Double,  _
                    ByVal MaxPriceFall As Double,  _
                    ByVal EndInitOffPeriod As Date,  _
                    ByVal InitOffPrice As Decimal,  _
                    ByVal qStrategyCode As String,  _
                    ByVal SkipAmortAccre As Integer,  _
                    ByVal IncPurificationFlag As Boolean,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal RiskFactor As Double,  _
                    ByVal ShadowFlag As Short,  _
                    ByVal MirrorMstFund As String,  _
                    ByVal ExchangeGnLFlag As Short,  _
                    ByVal qInvType As String,  _
                    ByVal qCshInvType As String,  _
                    ByVal qBndInvType As String,  _
                    ByVal qEqtInvType As String,  _
                    ByVal EOYRolloverGraceMth As Short,  _
                    ByVal CshAccruedValuation As Integer,  _
                    ByVal PricingCurrency As String,  _
                    ByVal AmortMethod As Short,  _
                    ByVal AgentCode As String,  _
                    ByVal LastMailDate As Date,  _
                    ByVal MailFlag As Integer,  _
                    ByVal WithdrawalFlag As Integer,  _
                    ByVal PerfFeeFreq As Integer,  _
                    ByVal PerfFeeRate As Double,  _
                    ByVal BaseFundCode As String,  _
                    ByVal BndAccIntCalc As Integer,  _
                    ByVal CPAccIntCalc As Integer,  _
                    ByVal Original_qFundCode As String,  _
                    ByVal Original_FundPrefix As String,  _
                    ByVal Original_FundPrefixMap As String,  _
                    ByVal Original_FundName As String,  _
                    ByVal Original_BNDSource As Short,  _
                    ByVal Original_EQTSource As Short,  _
                    ByVal Original_DEVSource As Short,  _
                    ByVal Original_FXSource As Short,  _
                    ByVal Original_FundCurrency As String,  _
                    ByVal Original_PaymentEntityLoc As String,  _
                    ByVal Original_PaymentEntityFor As String,  _
                    ByVal Original_ForeignLiquidityCurr As String,  _
                    ByVal Original_qManagerCode As String,  _
                    ByVal Original_qCPCode As String,  _
                    ByVal Original_ADI As String,  _
                    ByVal Original_ADINo As String,  _
                    ByVal Original_EqtMonitorFlag As Short,  _
                    ByVal Original_BndMonitorFlag As Short,  _
                    ByVal Original_FundPaidUpCapital As Double,  _
                    ByVal Original_MgsFlag As Short,  _
                    ByVal Original_qCDSAcc As String,  _
                    ByVal Original_FinanceYrStart As Date,  _
                    ByVal Original_FinanceYrEnd As Date,  _
                    ByVal Original_NomFinanceYrEnd As Date,  _
                    ByVal Original_InactiveDate As Date,  _
                    ByVal Original_PlaceFlag As Short,  _
                    ByVal Original_qCshCPGroup As String,  _
                    ByVal Original_MaxTenor As Integer,  _
                    ByVal Original_SMFIslamic As Short,  _
                    ByVal Original_LimitGrp As Short,  _
                    ByVal Original_PrintPageFlag As Short,  _
                    ByVal p2 As Double,  _
                    ByVal p4 As Double,  _
                    ByVal Original_CreditLimit As Short,  _
                    ByVal Original_qFundType As Short,  _
                    ByVal Original_BndInLimit As Double,  _
                    ByVal Original_Inactive As Short,  _
                    ByVal Original_qCompanyID As String,  _
                    ByVal Original_FundSortIndex As Integer,  _
                    ByVal Original_SpecialValuation As Short,  _
                    ByVal Original_ManagementFee As String,  _
                    ByVal Original_TrusteeFee As String,  _
                    ByVal Original_ForeignFlag As Short,  _
                    ByVal Original_UTFlag As Short,  _
                    ByVal Original_FG1 As String,  _
                    ByVal Original_FG2 As String,  _
                    ByVal Original_ContactPerson As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_qCity As String,  _
                    ByVal Original_PostCode As String,  _
                    ByVal Original_qState As String,  _
                    ByVal Original_qCountry As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_Website As String,  _
                    ByVal Original_Tel As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_IC As String,  _
                    ByVal Original_KWSPCode As String,  _
                    ByVal Original_qIndexBenchmark As String,  _
                    ByVal Original_qIndexBenchmarkPlus As Double,  _
                    ByVal Original_StampDutyFlag As Integer,  _
                    ByVal Original_Islamic As Integer,  _
                    ByVal Original_ValuationMethod As Integer,  _
                    ByVal Original_FWDValuMethod As Short,  _
                    ByVal Original_FundCycle As Integer,  _
                    ByVal Original_qModalCode As String,  _
                    ByVal Original_BondProcess As Integer,  _
                    ByVal Original_BondTrnMethod As Integer,  _
                    ByVal Original_EQTProcess As Integer,  _
                    ByVal Original_ExtBnkAcc As String,  _
                    ByVal Original_PayMgtFeeFlag As Integer,  _
                    ByVal Original_PayOthFeeFlag As Integer,  _
                    ByVal Original_HiddenName1 As String,  _
                    ByVal Original_HiddenName2 As String,  _
                    ByVal Original_HiddenAdd1 As String,  _
                    ByVal Original_HiddenAdd2 As String,  _
                    ByVal Original_HiddenAdd3 As String,  _
                    ByVal Original_UPCapSettLeg As Integer,  _
                    ByVal Original_KeyInDate As Date,  _
                    ByVal Original_KeyInBy As String,  _
                    ByVal Original_ExpFlag As Boolean,  _
                    ByVal Original_GSTExpFlag As Boolean,  _
                    ByVal Original_MonitorFlag As Short,  _
                    ByVal Original_RollEOYFlag As Short,  _
                    ByVal Original_SkipLimitCheck As Boolean,  _
                    ByVal Original_FundCountryID As String,  _
                    ByVal Original_MaxPriceRise As Double,  _
                    ByVal Original_MaxPriceFall As Double,  _
                    ByVal Original_EndInitOffPeriod As Date,  _
                    ByVal Original_InitOffPrice As Decimal,  _
                    ByVal Original_qStrategyCode As String,  _
                    ByVal Original_SkipAmortAccre As Integer,  _
                    ByVal Original_IncPurificationFlag As Boolean,  _
                    ByVal Original_UPMultiClassType As Short,  _
                    ByVal Original_RiskFactor As Double,  _
                    ByVal Original_ShadowFlag As Short,  _
                    ByVal Original_MirrorMstFund As String,  _
                    ByVal Original_ExchangeGnLFlag As Short,  _
                    ByVal Original_qInvType As String,  _
                    ByVal Original_qCshInvType As String,  _
                    ByVal Original_qBndInvType As String,  _
                    ByVal Original_qEqtInvType As String,  _
                    ByVal Original_EOYRolloverGraceMth As Short,  _
                    ByVal Original_CshAccruedValuation As Integer,  _
                    ByVal Original_PricingCurrency As String,  _
                    ByVal Original_AmortMethod As Short,  _
                    ByVal Original_AgentCode As String,  _
                    ByVal Original_LastMailDate As Date,  _
                    ByVal Original_MailFlag As Integer,  _
                    ByVal Original_WithdrawalFlag As Integer,  _
                    ByVal Original_PerfFeeFreq As Integer,  _
                    ByVal Original_PerfFeeRate As Double,  _
                    ByVal Original_BaseFundCode As String,  _
                    ByVal Original_BndAccIntCalc As Integer,  _
                    ByVal Original_CPAccIntCalc As Integer) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (FundPrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundPrefix")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FundPrefix,String)
            End If
            If (FundPrefixMap Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundPrefixMap")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(FundPrefixMap,String)
            End If
            If (FundName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundName")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FundName,String)
            End If
            If (FundDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FundDesc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(BNDSource,Short)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(EQTSource,Short)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DEVSource,Short)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FXSource,Short)
            If (FundCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FundCurrency,String)
            End If
            If (PaymentEntityLoc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentEntityLoc")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PaymentEntityLoc,String)
            End If
            If (PaymentEntityFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentEntityFor")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PaymentEntityFor,String)
            End If
            If (ForeignLiquidityCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ForeignLiquidityCurr")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ForeignLiquidityCurr,String)
            End If
            If (qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qManagerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(qManagerCode,String)
            End If
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(qCPCode,String)
            End If
            If (ADI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ADI")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ADI,String)
            End If
            If (ADINo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ADINo")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ADINo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EqtMonitorFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(BndMonitorFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(FundPaidUpCapital,Double)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MgsFlag,Short)
            If (qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCDSAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(qCDSAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FinanceYrStart,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(FinanceYrEnd,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(NomFinanceYrEnd,Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(InactiveDate,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PlaceFlag,Short)
            If (qCshCPGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCshCPGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(qCshCPGroup,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MaxTenor,Integer)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SMFIslamic,Short)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(LimitGrp,Short)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PrintPageFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p1,Double)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(p3,Double)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CreditLimit,Short)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(qFundType,Short)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BndInLimit,Double)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Inactive,Short)
            If (qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(qCompanyID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(FundSortIndex,Integer)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(SpecialValuation,Short)
            If (ManagementFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManagementFee")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ManagementFee,String)
            End If
            If (TrusteeFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrusteeFee")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TrusteeFee,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ForeignFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UTFlag,Short)
            If (FG1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FG1")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(FG1,String)
            End If
            If (FG2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FG2")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(FG2,String)
            End If
            If (ContactPerson Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPerson")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ContactPerson,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Address,String)
            End If
            If (qCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(qCity,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PostCode,String)
            End If
            If (qState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qState")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(qState,String)
            End If
            If (qCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(qCountry,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Email,String)
            End If
            If (Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Website")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Website,String)
            End If
            If (Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Fax,String)
            End If
            If (IC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IC")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(IC,String)
            End If
            If (KWSPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KWSPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(KWSPCode,String)
            End If
            If (qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIndexBenchmark")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(qIndexBenchmark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(qIndexBenchmarkPlus,Double)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(StampDutyFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Islamic,Integer)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ValuationMethod,Integer)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(FWDValuMethod,Short)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(FundCycle,Integer)
            If (qModalCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qModalCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(qModalCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(BondProcess,Integer)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(BondTrnMethod,Integer)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(EQTProcess,Integer)
            If (ExtBnkAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExtBnkAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ExtBnkAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PayMgtFeeFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PayOthFeeFlag,Integer)
            If (HiddenName1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenName1")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(HiddenName1,String)
            End If
            If (HiddenName2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenName2")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(HiddenName2,String)
            End If
            If (HiddenAdd1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenAdd1")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(HiddenAdd1,String)
            End If
            If (HiddenAdd2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenAdd2")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(HiddenAdd2,String)
            End If
            If (HiddenAdd3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenAdd3")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(HiddenAdd3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(UPCapSettLeg,Integer)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(ExpFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(GSTExpFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(MonitorFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(RollEOYFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(SkipLimitCheck,Boolean)
            If (FundCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCountryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(FundCountryID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(MaxPriceRise,Double)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(MaxPriceFall,Double)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(EndInitOffPeriod,Date)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(InitOffPrice,Decimal)
            If (qStrategyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStrategyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(qStrategyCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(SkipAmortAccre,Integer)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(IncPurificationFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(UPMultiClassType,Short)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(RiskFactor,Double)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(ShadowFlag,Short)
            If (MirrorMstFund Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MirrorMstFund")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(MirrorMstFund,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(ExchangeGnLFlag,Short)
            If (qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(qInvType,String)
            End If
            If (qCshInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCshInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(qCshInvType,String)
            End If
            If (qBndInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qBndInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(qBndInvType,String)
            End If
            If (qEqtInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEqtInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(qEqtInvType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(EOYRolloverGraceMth,Short)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(CshAccruedValuation,Integer)
            If (PricingCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PricingCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(PricingCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(AmortMethod,Short)
            If (AgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(AgentCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(LastMailDate,Date)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(MailFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(WithdrawalFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(PerfFeeFreq,Integer)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(PerfFeeRate,Double)
            If (BaseFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BaseFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(BaseFundCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(BndAccIntCalc,Integer)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(CPAccIntCalc,Integer)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_qFundCode,String)
            End If
            If (Original_FundPrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundPrefix")
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_FundPrefix,String)
            End If
            If (Original_FundPrefixMap Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundPrefixMap")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_FundPrefixMap,String)
            End If
            If (Original_FundName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundName")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_FundName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_BNDSource,Short)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_EQTSource,Short)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_DEVSource,Short)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_FXSource,Short)
            If (Original_FundCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_FundCurrency,String)
            End If
            If (Original_PaymentEntityLoc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentEntityLoc")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_PaymentEntityLoc,String)
            End If
            If (Original_PaymentEntityFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentEntityFor")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_PaymentEntityFor,String)
            End If
            If (Original_ForeignLiquidityCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ForeignLiquidityCurr")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_ForeignLiquidityCurr,String)
            End If
            If (Original_qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qManagerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_qManagerCode,String)
            End If
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_qCPCode,String)
            End If
            If (Original_ADI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ADI")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_ADI,String)
            End If
            If (Original_ADINo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ADINo")
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_ADINo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_EqtMonitorFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_BndMonitorFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_FundPaidUpCapital,Double)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_MgsFlag,Short)
            If (Original_qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCDSAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_qCDSAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_FinanceYrStart,Date)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_FinanceYrEnd,Date)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_NomFinanceYrEnd,Date)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_InactiveDate,Date)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_PlaceFlag,Short)
            If (Original_qCshCPGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCshCPGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_qCshCPGroup,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_MaxTenor,Integer)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_SMFIslamic,Short)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_LimitGrp,Short)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_PrintPageFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(p2,Double)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(p4,Double)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_CreditLimit,Short)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_qFundType,Short)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_BndInLimit,Double)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Inactive,Short)
            If (Original_qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_qCompanyID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_FundSortIndex,Integer)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_SpecialValuation,Short)
            If (Original_ManagementFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ManagementFee")
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_ManagementFee,String)
            End If
            If (Original_TrusteeFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TrusteeFee")
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_TrusteeFee,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_ForeignFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_UTFlag,Short)
            If (Original_FG1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FG1")
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_FG1,String)
            End If
            If (Original_FG2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FG2")
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_FG2,String)
            End If
            If (Original_ContactPerson Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPerson")
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_ContactPerson,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Address,String)
            End If
            If (Original_qCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_qCity,String)
            End If
            If (Original_PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_PostCode,String)
            End If
            If (Original_qState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qState")
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_qState,String)
            End If
            If (Original_qCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_qCountry,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Email,String)
            End If
            If (Original_Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Website")
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Website,String)
            End If
            If (Original_Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel")
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Tel,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Fax,String)
            End If
            If (Original_IC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IC")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_IC,String)
            End If
            If (Original_KWSPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KWSPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_KWSPCode,String)
            End If
            If (Original_qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIndexBenchmark")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_qIndexBenchmark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_qIndexBenchmarkPlus,Double)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_StampDutyFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Islamic,Integer)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_ValuationMethod,Integer)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_FWDValuMethod,Short)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_FundCycle,Integer)
            If (Original_qModalCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qModalCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_qModalCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_BondProcess,Integer)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_BondTrnMethod,Integer)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_EQTProcess,Integer)
            If (Original_ExtBnkAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExtBnkAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_ExtBnkAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_PayMgtFeeFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_PayOthFeeFlag,Integer)
            If (Original_HiddenName1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenName1")
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_HiddenName1,String)
            End If
            If (Original_HiddenName2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenName2")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_HiddenName2,String)
            End If
            If (Original_HiddenAdd1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenAdd1")
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_HiddenAdd1,String)
            End If
            If (Original_HiddenAdd2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenAdd2")
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_HiddenAdd2,String)
            End If
            If (Original_HiddenAdd3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenAdd3")
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_HiddenAdd3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_UPCapSettLeg,Integer)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_ExpFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_GSTExpFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_MonitorFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_RollEOYFlag,Short)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_SkipLimitCheck,Boolean)
            If (Original_FundCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundCountryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_FundCountryID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_MaxPriceRise,Double)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_MaxPriceFall,Double)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_EndInitOffPeriod,Date)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_InitOffPrice,Decimal)
            If (Original_qStrategyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStrategyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_qStrategyCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_SkipAmortAccre,Integer)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_IncPurificationFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_UPMultiClassType,Short)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_RiskFactor,Double)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_ShadowFlag,Short)
            If (Original_MirrorMstFund Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MirrorMstFund")
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_MirrorMstFund,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_ExchangeGnLFlag,Short)
            If (Original_qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_qInvType,String)
            End If
            If (Original_qCshInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCshInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_qCshInvType,String)
            End If
            If (Original_qBndInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qBndInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_qBndInvType,String)
            End If
            If (Original_qEqtInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEqtInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_qEqtInvType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_EOYRolloverGraceMth,Short)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_CshAccruedValuation,Integer)
            If (Original_PricingCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PricingCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_PricingCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_AmortMethod,Short)
            If (Original_AgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_AgentCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_LastMailDate,Date)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_MailFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_WithdrawalFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_PerfFeeFreq,Integer)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_PerfFeeRate,Double)
            If (Original_BaseFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BaseFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_BaseFundCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_BndAccIntCalc,Integer)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_CPAccIntCalc,Integer)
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
