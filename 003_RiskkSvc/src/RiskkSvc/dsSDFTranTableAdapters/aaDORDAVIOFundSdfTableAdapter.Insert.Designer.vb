Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOFundSdfTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal CPAccIntCalc As Integer) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (FundPrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundPrefix")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FundPrefix,String)
            End If
            If (FundPrefixMap Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundPrefixMap")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FundPrefixMap,String)
            End If
            If (FundName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundName")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FundName,String)
            End If
            If (FundDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundDesc")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FundDesc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(BNDSource,Short)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(EQTSource,Short)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DEVSource,Short)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(FXSource,Short)
            If (FundCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FundCurrency,String)
            End If
            If (PaymentEntityLoc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentEntityLoc")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PaymentEntityLoc,String)
            End If
            If (PaymentEntityFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentEntityFor")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PaymentEntityFor,String)
            End If
            If (ForeignLiquidityCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ForeignLiquidityCurr")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ForeignLiquidityCurr,String)
            End If
            If (qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qManagerCode")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(qManagerCode,String)
            End If
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(qCPCode,String)
            End If
            If (ADI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ADI")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ADI,String)
            End If
            If (ADINo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ADINo")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ADINo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(EqtMonitorFlag,Short)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(BndMonitorFlag,Short)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(FundPaidUpCapital,Double)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(MgsFlag,Short)
            If (qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCDSAcc")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(qCDSAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(FinanceYrStart,Date)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(FinanceYrEnd,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(NomFinanceYrEnd,Date)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(InactiveDate,Date)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(PlaceFlag,Short)
            If (qCshCPGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCshCPGroup")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(qCshCPGroup,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(MaxTenor,Integer)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(SMFIslamic,Short)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(LimitGrp,Short)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(PrintPageFlag,Short)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(p1,Double)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(p3,Double)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(CreditLimit,Short)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(qFundType,Short)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(BndInLimit,Double)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Inactive,Short)
            If (qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCompanyID")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(qCompanyID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(FundSortIndex,Integer)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(SpecialValuation,Short)
            If (ManagementFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManagementFee")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ManagementFee,String)
            End If
            If (TrusteeFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrusteeFee")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TrusteeFee,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(ForeignFlag,Short)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(UTFlag,Short)
            If (FG1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FG1")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FG1,String)
            End If
            If (FG2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FG2")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(FG2,String)
            End If
            If (ContactPerson Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPerson")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ContactPerson,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Address,String)
            End If
            If (qCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCity")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(qCity,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PostCode,String)
            End If
            If (qState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qState")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(qState,String)
            End If
            If (qCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCountry")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(qCountry,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Email,String)
            End If
            If (Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Website")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Website,String)
            End If
            If (Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Fax,String)
            End If
            If (IC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IC")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(IC,String)
            End If
            If (KWSPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KWSPCode")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(KWSPCode,String)
            End If
            If (qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIndexBenchmark")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(qIndexBenchmark,String)
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(qIndexBenchmarkPlus,Double)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(StampDutyFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Islamic,Integer)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(ValuationMethod,Integer)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(FWDValuMethod,Short)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(FundCycle,Integer)
            If (qModalCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qModalCode")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(qModalCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(BondProcess,Integer)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(BondTrnMethod,Integer)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(EQTProcess,Integer)
            If (ExtBnkAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExtBnkAcc")
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ExtBnkAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(PayMgtFeeFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(PayOthFeeFlag,Integer)
            If (HiddenName1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenName1")
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(HiddenName1,String)
            End If
            If (HiddenName2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenName2")
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(HiddenName2,String)
            End If
            If (HiddenAdd1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenAdd1")
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(HiddenAdd1,String)
            End If
            If (HiddenAdd2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenAdd2")
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(HiddenAdd2,String)
            End If
            If (HiddenAdd3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HiddenAdd3")
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(HiddenAdd3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(UPCapSettLeg,Integer)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(ExpFlag,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(GSTExpFlag,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(MonitorFlag,Short)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(RollEOYFlag,Short)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(SkipLimitCheck,Boolean)
            If (FundCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCountryID")
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(FundCountryID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(MaxPriceRise,Double)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(MaxPriceFall,Double)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(EndInitOffPeriod,Date)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(InitOffPrice,Decimal)
            If (qStrategyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStrategyCode")
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(qStrategyCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(SkipAmortAccre,Integer)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(IncPurificationFlag,Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(UPMultiClassType,Short)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(RiskFactor,Double)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(ShadowFlag,Short)
            If (MirrorMstFund Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MirrorMstFund")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(MirrorMstFund,String)
            End If
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(ExchangeGnLFlag,Short)
            If (qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInvType")
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(qInvType,String)
            End If
            If (qCshInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCshInvType")
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(qCshInvType,String)
            End If
            If (qBndInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qBndInvType")
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(qBndInvType,String)
            End If
            If (qEqtInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEqtInvType")
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(qEqtInvType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(EOYRolloverGraceMth,Short)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(CshAccruedValuation,Integer)
            If (PricingCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PricingCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(PricingCurrency,String)
            End If
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(AmortMethod,Short)
            If (AgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AgentCode")
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(AgentCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(LastMailDate,Date)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(MailFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(WithdrawalFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(PerfFeeFreq,Integer)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(PerfFeeRate,Double)
            If (BaseFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BaseFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(BaseFundCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(BndAccIntCalc,Integer)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(CPAccIntCalc,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
