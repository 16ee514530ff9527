Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnLastValDate As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnValPrice As Global.System.Data.DataColumn
        
        Private columnValPriceBF As Global.System.Data.DataColumn
        
        Private columnValPriceB4Dist As Global.System.Data.DataColumn
        
        Private columnGrossPerfFeePrice As Global.System.Data.DataColumn
        
        Private columnHWM As Global.System.Data.DataColumn
        
        Private columnSecReturn As Global.System.Data.DataColumn
        
        Private columnBenchReturn As Global.System.Data.DataColumn
        
        Private columnPriceChange As Global.System.Data.DataColumn
        
        Private columnPriceChangeChk As Global.System.Data.DataColumn
        
        Private columnCshFXNGainBF As Global.System.Data.DataColumn
        
        Private columnCshFXNGain As Global.System.Data.DataColumn
        
        Private columnTranPnL As Global.System.Data.DataColumn
        
        Private columnUnrealisedGains As Global.System.Data.DataColumn
        
        Private columnNAVBF As Global.System.Data.DataColumn
        
        Private columnManJournal As Global.System.Data.DataColumn
        
        Private columnCheckZero As Global.System.Data.DataColumn
        
        Private columnFaceValueBF As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnFaceValueTran As Global.System.Data.DataColumn
        
        Private columnSecCostBF As Global.System.Data.DataColumn
        
        Private columnSecCost As Global.System.Data.DataColumn
        
        Private columnSecCostTran As Global.System.Data.DataColumn
        
        Private columnCheckZeroAll As Global.System.Data.DataColumn
        
        Private columnCheckTB As Global.System.Data.DataColumn
        
        Private columnCheckBS As Global.System.Data.DataColumn
        
        Private columnCheckBFTB As Global.System.Data.DataColumn
        
        Private columnCheckVal As Global.System.Data.DataColumn
        
        Private columnTotalUnits As Global.System.Data.DataColumn
        
        Private columnTotalUnitsBF As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReInvest As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnDollarReinvest As Global.System.Data.DataColumn
        
        Private columnDollarRedeem As Global.System.Data.DataColumn
        
        Private columnDollarBonus As Global.System.Data.DataColumn
        
        Private columnGAV As Global.System.Data.DataColumn
        
        Private columnGAVx As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnNAVx As Global.System.Data.DataColumn
        
        Private columnNAVAdj As Global.System.Data.DataColumn
        
        Private columnEquityLoc As Global.System.Data.DataColumn
        
        Private columnEquityFXN As Global.System.Data.DataColumn
        
        Private columnBondLoc As Global.System.Data.DataColumn
        
        Private columnBondFXN As Global.System.Data.DataColumn
        
        Private columnTrusts As Global.System.Data.DataColumn
        
        Private columnRepo As Global.System.Data.DataColumn
        
        Private columnDevMV As Global.System.Data.DataColumn
        
        Private columnOthersMV As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnCashFX As Global.System.Data.DataColumn
        
        Private columnTradeDebtor As Global.System.Data.DataColumn
        
        Private columnTradeCreditor As Global.System.Data.DataColumn
        
        Private columnMngtDebtor As Global.System.Data.DataColumn
        
        Private columnMngtCreditor As Global.System.Data.DataColumn
        
        Private columnDivAccrual As Global.System.Data.DataColumn
        
        Private columnDivTaxRec As Global.System.Data.DataColumn
        
        Private columnOthDebtor As Global.System.Data.DataColumn
        
        Private columnOthCreditor As Global.System.Data.DataColumn
        
        Private columnProTax As Global.System.Data.DataColumn
        
        Private columnProDefTax As Global.System.Data.DataColumn
        
        Private columnProDistri As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnSumCF As Global.System.Data.DataColumn
        
        Private columnMngFeeBF As Global.System.Data.DataColumn
        
        Private columnMngRebateBF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnAuditorFeeBF As Global.System.Data.DataColumn
        
        Private columnCustodianFeeBF As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeBF As Global.System.Data.DataColumn
        
        Private columnOthCharges1BF As Global.System.Data.DataColumn
        
        Private columnOthCharges2BF As Global.System.Data.DataColumn
        
        Private columnLicensesFeesBF As Global.System.Data.DataColumn
        
        Private columnPerfFeeBF As Global.System.Data.DataColumn
        
        Private columnGSTRevChargeBF As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngRebate As Global.System.Data.DataColumn
        
        Private columnOneDayMngRebate As Global.System.Data.DataColumn
        
        Private columnDistribution As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnAuditorFee As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnOneDayCustodianFee As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOneDayBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOthCharges2 As Global.System.Data.DataColumn
        
        Private columnLicensesFees As Global.System.Data.DataColumn
        
        Private columnPerfFee As Global.System.Data.DataColumn
        
        Private columnPerfFeeC As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnGSTMngFee As Global.System.Data.DataColumn
        
        Private columnGSTTrusteeFee As Global.System.Data.DataColumn
        
        Private columnGSTAuditorFee As Global.System.Data.DataColumn
        
        Private columnGSTCustodianFee As Global.System.Data.DataColumn
        
        Private columnGSTBrokerageFee As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTLicensesFees As Global.System.Data.DataColumn
        
        Private columnGSTPerfFee As Global.System.Data.DataColumn
        
        Private columnGSTPerfFeeC As Global.System.Data.DataColumn
        
        Private columnTaxAllowExp As Global.System.Data.DataColumn
        
        Private columnTaxGrossIncomeChrg As Global.System.Data.DataColumn
        
        Private columnTaxAggregrateGrossInc As Global.System.Data.DataColumn
        
        Private columnTaxInc As Global.System.Data.DataColumn
        
        Private columnTaxIncToday As Global.System.Data.DataColumn
        
        Private columnTaxDefToday As Global.System.Data.DataColumn
        
        Private columnFXDivDebtors As Global.System.Data.DataColumn
        
        Private columnFXDebtors As Global.System.Data.DataColumn
        
        Private columnFXCreditors As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnAuditorFeeAmt As Global.System.Data.DataColumn
        
        Private columnCustodianFeeRate As Global.System.Data.DataColumn
        
        Private columnCustodianFeeAmt As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeRate As Global.System.Data.DataColumn
        
        Private columnOthCharges1Rate As Global.System.Data.DataColumn
        
        Private columnOthCharges2Rate As Global.System.Data.DataColumn
        
        Private columnLicenseFeeRate As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnHurdleRate As Global.System.Data.DataColumn
        
        Private columnGSTFeeRate As Global.System.Data.DataColumn
        
        Private columnOtherFeeAmt As Global.System.Data.DataColumn
        
        Private columnMinTrusteeFeeAmt As Global.System.Data.DataColumn
        
        Private columnBenchmarkIndex As Global.System.Data.DataColumn
        
        Private columnBuySellDiff As Global.System.Data.DataColumn
        
        Private columnFeeCalcMethod As Global.System.Data.DataColumn
        
        Private columnTaxCalcMethod As Global.System.Data.DataColumn
        
        Private columnRebateMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationMethod As Global.System.Data.DataColumn
        
        Private columnPerfFeeCalcMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationSettLag As Global.System.Data.DataColumn
        
        Private columnUnitCancellationSettLag As Global.System.Data.DataColumn
        
        Private columnCloseFlag As Global.System.Data.DataColumn
        
        Private columnPubPriceRnding As Global.System.Data.DataColumn
        
        Private columnOvrMngFee As Global.System.Data.DataColumn
        
        Private columnOvrMngRebate As Global.System.Data.DataColumn
        
        Private columnOvrTrusteeFee As Global.System.Data.DataColumn
        
        Private columnOvrCustodianFee As Global.System.Data.DataColumn
        
        Private columnOvrTaxIncToday As Global.System.Data.DataColumn
        
        Private columnOvrTaxDefToday As Global.System.Data.DataColumn
        
        Private columnOvrDistribution As Global.System.Data.DataColumn
        
        Private columnOvrAuditorFee As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges2 As Global.System.Data.DataColumn
        
        Private columnOvrLicenseFee As Global.System.Data.DataColumn
        
        Private columnOvrGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOvrBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOvrPerfFee As Global.System.Data.DataColumn
        
        Private columnOvrPerfFeeC As Global.System.Data.DataColumn
        
        Private columnOvrBuyPrice As Global.System.Data.DataColumn
        
        Private columnOvrMCR As Global.System.Data.DataColumn
        
        Private columnGSTFlagMngFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagTrusteeFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagCustodianFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagAuditorFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTFlagLicenseFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagBrokerageFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagPerfFee As Global.System.Data.DataColumn
        
        Private columnGSTFlagPerfFeeC As Global.System.Data.DataColumn
        
        Private columnDistriStatus As Global.System.Data.DataColumn
        
        Private columnExtFlag As Global.System.Data.DataColumn
        
        Private columnCalcFlag As Global.System.Data.DataColumn
        
        Private columnRefFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnUnitRatio As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUPMethod As Global.System.Data.DataColumn
        
        Private columnLastCalculation As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnPublishPriceRoundOption As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        Private columnOvrHWM As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnCrCnFXGainInClass As Global.System.Data.DataColumn
        
        Private columnHWMDate As Global.System.Data.DataColumn
        
        Private columnOvrHWMDate As Global.System.Data.DataColumn
        
        Private columnEqualCreditAmt As Global.System.Data.DataColumn
        
        Private columnEqualCreditUnit As Global.System.Data.DataColumn
        
        Private columnContRedeemAmt As Global.System.Data.DataColumn
        
        Private columnContRedeemUnit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnLastValDate = MyBase.Columns("LastValDate")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnValPrice = MyBase.Columns("ValPrice")
            Me.columnValPriceBF = MyBase.Columns("ValPriceBF")
            Me.columnValPriceB4Dist = MyBase.Columns("ValPriceB4Dist")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnHWM = MyBase.Columns("HWM")
            Me.columnSecReturn = MyBase.Columns("SecReturn")
            Me.columnBenchReturn = MyBase.Columns("BenchReturn")
            Me.columnPriceChange = MyBase.Columns("PriceChange")
            Me.columnPriceChangeChk = MyBase.Columns("PriceChangeChk")
            Me.columnCshFXNGainBF = MyBase.Columns("CshFXNGainBF")
            Me.columnCshFXNGain = MyBase.Columns("CshFXNGain")
            Me.columnTranPnL = MyBase.Columns("TranPnL")
            Me.columnUnrealisedGains = MyBase.Columns("UnrealisedGains")
            Me.columnNAVBF = MyBase.Columns("NAVBF")
            Me.columnManJournal = MyBase.Columns("ManJournal")
            Me.columnCheckZero = MyBase.Columns("CheckZero")
            Me.columnFaceValueBF = MyBase.Columns("FaceValueBF")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnFaceValueTran = MyBase.Columns("FaceValueTran")
            Me.columnSecCostBF = MyBase.Columns("SecCostBF")
            Me.columnSecCost = MyBase.Columns("SecCost")
            Me.columnSecCostTran = MyBase.Columns("SecCostTran")
            Me.columnCheckZeroAll = MyBase.Columns("CheckZeroAll")
            Me.columnCheckTB = MyBase.Columns("CheckTB")
            Me.columnCheckBS = MyBase.Columns("CheckBS")
            Me.columnCheckBFTB = MyBase.Columns("CheckBFTB")
            Me.columnCheckVal = MyBase.Columns("CheckVal")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTotalUnitsBF = MyBase.Columns("TotalUnitsBF")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
            Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
            Me.columnDollarBonus = MyBase.Columns("DollarBonus")
            Me.columnGAV = MyBase.Columns("GAV")
            Me.columnGAVx = MyBase.Columns("GAVx")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnNAVx = MyBase.Columns("NAVx")
            Me.columnNAVAdj = MyBase.Columns("NAVAdj")
            Me.columnEquityLoc = MyBase.Columns("EquityLoc")
            Me.columnEquityFXN = MyBase.Columns("EquityFXN")
            Me.columnBondLoc = MyBase.Columns("BondLoc")
            Me.columnBondFXN = MyBase.Columns("BondFXN")
            Me.columnTrusts = MyBase.Columns("Trusts")
            Me.columnRepo = MyBase.Columns("Repo")
            Me.columnDevMV = MyBase.Columns("DevMV")
            Me.columnOthersMV = MyBase.Columns("OthersMV")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnCashFX = MyBase.Columns("CashFX")
            Me.columnTradeDebtor = MyBase.Columns("TradeDebtor")
            Me.columnTradeCreditor = MyBase.Columns("TradeCreditor")
            Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
            Me.columnMngtCreditor = MyBase.Columns("MngtCreditor")
            Me.columnDivAccrual = MyBase.Columns("DivAccrual")
            Me.columnDivTaxRec = MyBase.Columns("DivTaxRec")
            Me.columnOthDebtor = MyBase.Columns("OthDebtor")
            Me.columnOthCreditor = MyBase.Columns("OthCreditor")
            Me.columnProTax = MyBase.Columns("ProTax")
            Me.columnProDefTax = MyBase.Columns("ProDefTax")
            Me.columnProDistri = MyBase.Columns("ProDistri")
            Me.columnOthers = MyBase.Columns("Others")
            Me.columnSumCF = MyBase.Columns("SumCF")
            Me.columnMngFeeBF = MyBase.Columns("MngFeeBF")
            Me.columnMngRebateBF = MyBase.Columns("MngRebateBF")
            Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
            Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
            Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
            Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
            Me.columnOthCharges1BF = MyBase.Columns("OthCharges1BF")
            Me.columnOthCharges2BF = MyBase.Columns("OthCharges2BF")
            Me.columnLicensesFeesBF = MyBase.Columns("LicensesFeesBF")
            Me.columnPerfFeeBF = MyBase.Columns("PerfFeeBF")
            Me.columnGSTRevChargeBF = MyBase.Columns("GSTRevChargeBF")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngRebate = MyBase.Columns("MngRebate")
            Me.columnOneDayMngRebate = MyBase.Columns("OneDayMngRebate")
            Me.columnDistribution = MyBase.Columns("Distribution")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnAuditorFee = MyBase.Columns("AuditorFee")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnOneDayCustodianFee = MyBase.Columns("OneDayCustodianFee")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnOneDayBrokerageFee = MyBase.Columns("OneDayBrokerageFee")
            Me.columnOthCharges1 = MyBase.Columns("OthCharges1")
            Me.columnOthCharges2 = MyBase.Columns("OthCharges2")
            Me.columnLicensesFees = MyBase.Columns("LicensesFees")
            Me.columnPerfFee = MyBase.Columns("PerfFee")
            Me.columnPerfFeeC = MyBase.Columns("PerfFeeC")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnGSTMngFee = MyBase.Columns("GSTMngFee")
            Me.columnGSTTrusteeFee = MyBase.Columns("GSTTrusteeFee")
            Me.columnGSTAuditorFee = MyBase.Columns("GSTAuditorFee")
            Me.columnGSTCustodianFee = MyBase.Columns("GSTCustodianFee")
            Me.columnGSTBrokerageFee = MyBase.Columns("GSTBrokerageFee")
            Me.columnGSTOthCharges1 = MyBase.Columns("GSTOthCharges1")
            Me.columnGSTOthCharges2 = MyBase.Columns("GSTOthCharges2")
            Me.columnGSTLicensesFees = MyBase.Columns("GSTLicensesFees")
            Me.columnGSTPerfFee = MyBase.Columns("GSTPerfFee")
            Me.columnGSTPerfFeeC = MyBase.Columns("GSTPerfFeeC")
            Me.columnTaxAllowExp = MyBase.Columns("TaxAllowExp")
            Me.columnTaxGrossIncomeChrg = MyBase.Columns("TaxGrossIncomeChrg")
            Me.columnTaxAggregrateGrossInc = MyBase.Columns("TaxAggregrateGrossInc")
            Me.columnTaxInc = MyBase.Columns("TaxInc")
            Me.columnTaxIncToday = MyBase.Columns("TaxIncToday")
            Me.columnTaxDefToday = MyBase.Columns("TaxDefToday")
            Me.columnFXDivDebtors = MyBase.Columns("FXDivDebtors")
            Me.columnFXDebtors = MyBase.Columns("FXDebtors")
            Me.columnFXCreditors = MyBase.Columns("FXCreditors")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
            Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
            Me.columnAuditorFeeAmt = MyBase.Columns("AuditorFeeAmt")
            Me.columnCustodianFeeRate = MyBase.Columns("CustodianFeeRate")
            Me.columnCustodianFeeAmt = MyBase.Columns("CustodianFeeAmt")
            Me.columnBrokerageFeeRate = MyBase.Columns("BrokerageFeeRate")
            Me.columnOthCharges1Rate = MyBase.Columns("OthCharges1Rate")
            Me.columnOthCharges2Rate = MyBase.Columns("OthCharges2Rate")
            Me.columnLicenseFeeRate = MyBase.Columns("LicenseFeeRate")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnHurdleRate = MyBase.Columns("HurdleRate")
            Me.columnGSTFeeRate = MyBase.Columns("GSTFeeRate")
            Me.columnOtherFeeAmt = MyBase.Columns("OtherFeeAmt")
            Me.columnMinTrusteeFeeAmt = MyBase.Columns("MinTrusteeFeeAmt")
            Me.columnBenchmarkIndex = MyBase.Columns("BenchmarkIndex")
            Me.columnBuySellDiff = MyBase.Columns("BuySellDiff")
            Me.columnFeeCalcMethod = MyBase.Columns("FeeCalcMethod")
            Me.columnTaxCalcMethod = MyBase.Columns("TaxCalcMethod")
            Me.columnRebateMethod = MyBase.Columns("RebateMethod")
            Me.columnUnitCreationMethod = MyBase.Columns("UnitCreationMethod")
            Me.columnPerfFeeCalcMethod = MyBase.Columns("PerfFeeCalcMethod")
            Me.columnUnitCreationSettLag = MyBase.Columns("UnitCreationSettLag")
            Me.columnUnitCancellationSettLag = MyBase.Columns("UnitCancellationSettLag")
            Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
            Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
            Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
            Me.columnOvrTrusteeFee = MyBase.Columns("OvrTrusteeFee")
            Me.columnOvrCustodianFee = MyBase.Columns("OvrCustodianFee")
            Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
            Me.columnOvrTaxDefToday = MyBase.Columns("OvrTaxDefToday")
            Me.columnOvrDistribution = MyBase.Columns("OvrDistribution")
            Me.columnOvrAuditorFee = MyBase.Columns("OvrAuditorFee")
            Me.columnOvrOthCharges1 = MyBase.Columns("OvrOthCharges1")
            Me.columnOvrOthCharges2 = MyBase.Columns("OvrOthCharges2")
            Me.columnOvrLicenseFee = MyBase.Columns("OvrLicenseFee")
            Me.columnOvrGSTRevCharge = MyBase.Columns("OvrGSTRevCharge")
            Me.columnOvrBrokerageFee = MyBase.Columns("OvrBrokerageFee")
            Me.columnOvrPerfFee = MyBase.Columns("OvrPerfFee")
            Me.columnOvrPerfFeeC = MyBase.Columns("OvrPerfFeeC")
            Me.columnOvrBuyPrice = MyBase.Columns("OvrBuyPrice")
            Me.columnOvrMCR = MyBase.Columns("OvrMCR")
            Me.columnGSTFlagMngFee = MyBase.Columns("GSTFlagMngFee")
            Me.columnGSTFlagTrusteeFee = MyBase.Columns("GSTFlagTrusteeFee")
            Me.columnGSTFlagCustodianFee = MyBase.Columns("GSTFlagCustodianFee")
            Me.columnGSTFlagAuditorFee = MyBase.Columns("GSTFlagAuditorFee")
            Me.columnGSTFlagOthCharges1 = MyBase.Columns("GSTFlagOthCharges1")
            Me.columnGSTFlagOthCharges2 = MyBase.Columns("GSTFlagOthCharges2")
            Me.columnGSTFlagLicenseFee = MyBase.Columns("GSTFlagLicenseFee")
            Me.columnGSTFlagBrokerageFee = MyBase.Columns("GSTFlagBrokerageFee")
            Me.columnGSTFlagPerfFee = MyBase.Columns("GSTFlagPerfFee")
            Me.columnGSTFlagPerfFeeC = MyBase.Columns("GSTFlagPerfFeeC")
            Me.columnDistriStatus = MyBase.Columns("DistriStatus")
            Me.columnExtFlag = MyBase.Columns("ExtFlag")
            Me.columnCalcFlag = MyBase.Columns("CalcFlag")
            Me.columnRefFundCode = MyBase.Columns("RefFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnUnitRatio = MyBase.Columns("UnitRatio")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUPMethod = MyBase.Columns("UPMethod")
            Me.columnLastCalculation = MyBase.Columns("LastCalculation")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnPublishPriceRoundOption = MyBase.Columns("PublishPriceRoundOption")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnOvrHWM = MyBase.Columns("OvrHWM")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnCrCnFXGainInClass = MyBase.Columns("CrCnFXGainInClass")
            Me.columnHWMDate = MyBase.Columns("HWMDate")
            Me.columnOvrHWMDate = MyBase.Columns("OvrHWMDate")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

    End Class
    
End Class
End Namespace
