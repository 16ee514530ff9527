Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOFundSdfTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByShadowFlag(ByVal ShadowFlag As Short) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ShadowFlag,Short)
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUTFlag(ByVal iUTFlag As Short) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(iUTFlag,Short)
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByValMethodByFund(ByVal ValMethod As Integer, ByVal FundCode As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ValMethod,Integer)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetPaymentEntity(ByVal sFundCode As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (sFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sFundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sFundCode,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSDFTran) As Integer
            Return Me.Adapter.Update(dataSet, "aaDORDAVIOFundSdf")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_qFundCode As String, ByVal Original_FundPrefix As String, ByVal Original_FundPrefixMap As String, ByVal Original_FundName As String, ByVal Original_BNDSource As Short, ByVal Original_EQTSource As Short, ByVal Original_DEVSource As Short, ByVal Original_FXSource As Short, ByVal Original_FundCurrency As String, ByVal Original_PaymentEntityLoc As String, ByVal Original_PaymentEntityFor As String, ByVal Original_ForeignLiquidityCurr As String, ByVal Original_qManagerCode As String, ByVal Original_qCPCode As String, ByVal Original_ADI As String, ByVal Original_ADINo As String, ByVal Original_EqtMonitorFlag As Short, ByVal Original_BndMonitorFlag As Short, ByVal Original_FundPaidUpCapital As Double, ByVal Original_MgsFlag As Short, ByVal Original_qCDSAcc As String, ByVal Original_FinanceYrStart As Date, ByVal Original_FinanceYrEnd As Date, ByVal Original_NomFinanceYrEnd As Date, ByVal Original_InactiveDate As Date, ByVal Original_PlaceFlag As Short, ByVal Original_qCshCPGroup As String, ByVal Original_MaxTenor As Integer, ByVal Original_SMFIslamic As Short, ByVal Original_LimitGrp As Short, ByVal Original_PrintPageFlag As Short, ByVal Original_PerfFeeSignedDate As Double, ByVal Original_PerfFeeEndDate As Double, ByVal Original_CreditLimit As Short, ByVal Original_qFundType As Short, ByVal Original_BndInLimit As Double, ByVal Original_Inactive As Short, ByVal Original_qCompanyID As String, ByVal Original_FundSortIndex As Integer, ByVal Original_SpecialValuation As Short, ByVal Original_ManagementFee As String, ByVal Original_TrusteeFee As String, ByVal Original_ForeignFlag As Short, ByVal Original_UTFlag As Short, ByVal Original_FG1 As String, ByVal Original_FG2 As String, ByVal Original_ContactPerson As String, ByVal Original_Address As String, ByVal Original_qCity As String, ByVal Original_PostCode As String, ByVal Original_qState As String, ByVal Original_qCountry As String, ByVal Original_Email As String, ByVal Original_Website As String, ByVal Original_Tel As String, ByVal Original_Fax As String, ByVal Original_IC As String, ByVal Original_KWSPCode As String, ByVal Original_qIndexBenchmark As String, ByVal Original_qIndexBenchmarkPlus As Double, ByVal Original_StampDutyFlag As Integer, ByVal Original_Islamic As Integer, ByVal Original_ValuationMethod As Integer, ByVal Original_FWDValuMethod As Short, ByVal Original_FundCycle As Integer, ByVal Original_qModalCode As String, ByVal Original_BondProcess As Integer, ByVal Original_BondTrnMethod As Integer, ByVal Original_EQTProcess As Integer, ByVal Original_ExtBnkAcc As String, ByVal Original_PayMgtFeeFlag As Integer, ByVal Original_PayOthFeeFlag As Integer, ByVal Original_HiddenName1 As String, ByVal Original_HiddenName2 As String, ByVal Original_HiddenAdd1 As String, ByVal Original_HiddenAdd2 As String, ByVal Original_HiddenAdd3 As String, ByVal Original_UPCapSettLeg As Integer, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String, ByVal Original_ExpFlag As Boolean, ByVal Original_GSTExpFlag As Boolean, ByVal Original_MonitorFlag As Short, ByVal Original_RollEOYFlag As Short, ByVal Original_SkipLimitCheck As Boolean, ByVal Original_FundCountryID As String, ByVal Original_MaxPriceRise As Double, ByVal Original_MaxPriceFall As Double, ByVal Original_EndInitOffPeriod As Date, ByVal Original_InitOffPrice As Decimal, ByVal Original_qStrategyCode As String, ByVal Original_SkipAmortAccre As Integer, ByVal Original_IncPurificationFlag As Boolean, ByVal Original_UPMultiClassType As Short, ByVal Original_RiskFactor As Double, ByVal Original_ShadowFlag As Short, ByVal Original_MirrorMstFund As String, ByVal Original_ExchangeGnLFlag As Short, ByVal Original_qInvType As String, ByVal Original_qCshInvType As String, ByVal Original_qBndInvType As String, ByVal Original_qEqtInvType As String, ByVal Original_EOYRolloverGraceMth As Short, ByVal Original_CshAccruedValuation As Integer, ByVal Original_PricingCurrency As String, ByVal Original_AmortMethod As Short, ByVal Original_AgentCode As String, ByVal Original_LastMailDate As Date, ByVal Original_MailFlag As Integer, ByVal Original_WithdrawalFlag As Integer, ByVal Original_PerfFeeFreq As Integer, ByVal Original_PerfFeeRate As Double, ByVal Original_BaseFundCode As String, ByVal Original_BndAccIntCalc As Integer, ByVal Original_CPAccIntCalc As Integer) As Integer
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qFundCode,String)
            End If
            If (Original_FundPrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundPrefix")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_FundPrefix,String)
            End If
            If (Original_FundPrefixMap Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundPrefixMap")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FundPrefixMap,String)
            End If
            If (Original_FundName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundName")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_FundName,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_BNDSource,Short)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_EQTSource,Short)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DEVSource,Short)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_FXSource,Short)
            If (Original_FundCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_FundCurrency,String)
            End If
            If (Original_PaymentEntityLoc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentEntityLoc")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PaymentEntityLoc,String)
            End If
            If (Original_PaymentEntityFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentEntityFor")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_PaymentEntityFor,String)
            End If
            If (Original_ForeignLiquidityCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ForeignLiquidityCurr")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ForeignLiquidityCurr,String)
            End If
            If (Original_qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qManagerCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_qManagerCode,String)
            End If
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_qCPCode,String)
            End If
            If (Original_ADI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ADI")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ADI,String)
            End If
            If (Original_ADINo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ADINo")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_ADINo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_EqtMonitorFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_BndMonitorFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_FundPaidUpCapital,Double)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_MgsFlag,Short)
            If (Original_qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCDSAcc")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_qCDSAcc,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_FinanceYrStart,Date)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_FinanceYrEnd,Date)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_NomFinanceYrEnd,Date)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_InactiveDate,Date)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_PlaceFlag,Short)
            If (Original_qCshCPGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCshCPGroup")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_qCshCPGroup,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_MaxTenor,Integer)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_SMFIslamic,Short)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_LimitGrp,Short)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_PrintPageFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_PerfFeeSignedDate,Double)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_PerfFeeEndDate,Double)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_CreditLimit,Short)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_qFundType,Short)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_BndInLimit,Double)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Inactive,Short)
            If (Original_qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCompanyID")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_qCompanyID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_FundSortIndex,Integer)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_SpecialValuation,Short)
            If (Original_ManagementFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ManagementFee")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_ManagementFee,String)
            End If
            If (Original_TrusteeFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TrusteeFee")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_TrusteeFee,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_ForeignFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_UTFlag,Short)
            If (Original_FG1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FG1")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_FG1,String)
            End If
            If (Original_FG2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FG2")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_FG2,String)
            End If
            If (Original_ContactPerson Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPerson")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_ContactPerson,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Address,String)
            End If
            If (Original_qCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCity")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_qCity,String)
            End If
            If (Original_PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PostCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_PostCode,String)
            End If
            If (Original_qState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qState")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_qState,String)
            End If
            If (Original_qCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCountry")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_qCountry,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Email,String)
            End If
            If (Original_Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Website")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Website,String)
            End If
            If (Original_Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Tel,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Fax,String)
            End If
            If (Original_IC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IC")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_IC,String)
            End If
            If (Original_KWSPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KWSPCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_KWSPCode,String)
            End If
            If (Original_qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIndexBenchmark")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_qIndexBenchmark,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_qIndexBenchmarkPlus,Double)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_StampDutyFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Islamic,Integer)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_ValuationMethod,Integer)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_FWDValuMethod,Short)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_FundCycle,Integer)
            If (Original_qModalCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qModalCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_qModalCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_BondProcess,Integer)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_BondTrnMethod,Integer)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_EQTProcess,Integer)
            If (Original_ExtBnkAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExtBnkAcc")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_ExtBnkAcc,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_PayMgtFeeFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_PayOthFeeFlag,Integer)
            If (Original_HiddenName1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenName1")
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_HiddenName1,String)
            End If
            If (Original_HiddenName2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenName2")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_HiddenName2,String)
            End If
            If (Original_HiddenAdd1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenAdd1")
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_HiddenAdd1,String)
            End If
            If (Original_HiddenAdd2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenAdd2")
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_HiddenAdd2,String)
            End If
            If (Original_HiddenAdd3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HiddenAdd3")
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_HiddenAdd3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_UPCapSettLeg,Integer)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_ExpFlag,Boolean)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_GSTExpFlag,Boolean)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_MonitorFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_RollEOYFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_SkipLimitCheck,Boolean)
            If (Original_FundCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FundCountryID")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_FundCountryID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_MaxPriceRise,Double)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_MaxPriceFall,Double)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_EndInitOffPeriod,Date)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_InitOffPrice,Decimal)
            If (Original_qStrategyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStrategyCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_qStrategyCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_SkipAmortAccre,Integer)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_IncPurificationFlag,Boolean)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_UPMultiClassType,Short)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_RiskFactor,Double)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_ShadowFlag,Short)
            If (Original_MirrorMstFund Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MirrorMstFund")
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_MirrorMstFund,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_ExchangeGnLFlag,Short)
            If (Original_qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInvType")
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_qInvType,String)
            End If
            If (Original_qCshInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCshInvType")
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_qCshInvType,String)
            End If
            If (Original_qBndInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qBndInvType")
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_qBndInvType,String)
            End If
            If (Original_qEqtInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEqtInvType")
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_qEqtInvType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_EOYRolloverGraceMth,Short)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_CshAccruedValuation,Integer)
            If (Original_PricingCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PricingCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_PricingCurrency,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_AmortMethod,Short)
            If (Original_AgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AgentCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_AgentCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_LastMailDate,Date)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_MailFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_WithdrawalFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_PerfFeeFreq,Integer)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_PerfFeeRate,Double)
            If (Original_BaseFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BaseFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_BaseFundCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_BndAccIntCalc,Integer)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_CPAccIntCalc,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
