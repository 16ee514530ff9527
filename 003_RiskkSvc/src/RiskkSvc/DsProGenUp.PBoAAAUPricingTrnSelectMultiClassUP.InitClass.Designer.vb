Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnLastValDate = New Global.System.Data.DataColumn("LastValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValDate)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnValPrice = New Global.System.Data.DataColumn("ValPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPrice)
            Me.columnValPriceBF = New Global.System.Data.DataColumn("ValPriceBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPriceBF)
            Me.columnValPriceB4Dist = New Global.System.Data.DataColumn("ValPriceB4Dist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPriceB4Dist)
            Me.columnSecReturn = New Global.System.Data.DataColumn("SecReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecReturn)
            Me.columnBenchReturn = New Global.System.Data.DataColumn("BenchReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchReturn)
            Me.columnPriceChange = New Global.System.Data.DataColumn("PriceChange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChange)
            Me.columnPriceChangeChk = New Global.System.Data.DataColumn("PriceChangeChk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeChk)
            Me.columnCshFXNGainBF = New Global.System.Data.DataColumn("CshFXNGainBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGainBF)
            Me.columnCshFXNGain = New Global.System.Data.DataColumn("CshFXNGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGain)
            Me.columnTranPnL = New Global.System.Data.DataColumn("TranPnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPnL)
            Me.columnUnrealisedGains = New Global.System.Data.DataColumn("UnrealisedGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGains)
            Me.columnNAVBF = New Global.System.Data.DataColumn("NAVBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBF)
            Me.columnManJournal = New Global.System.Data.DataColumn("ManJournal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManJournal)
            Me.columnCheckZero = New Global.System.Data.DataColumn("CheckZero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZero)
            Me.columnFaceValueBF = New Global.System.Data.DataColumn("FaceValueBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueBF)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnFaceValueTran = New Global.System.Data.DataColumn("FaceValueTran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueTran)
            Me.columnSecCostBF = New Global.System.Data.DataColumn("SecCostBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostBF)
            Me.columnSecCost = New Global.System.Data.DataColumn("SecCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCost)
            Me.columnSecCostTran = New Global.System.Data.DataColumn("SecCostTran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostTran)
            Me.columnCheckZeroAll = New Global.System.Data.DataColumn("CheckZeroAll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZeroAll)
            Me.columnCheckTB = New Global.System.Data.DataColumn("CheckTB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckTB)
            Me.columnCheckBS = New Global.System.Data.DataColumn("CheckBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBS)
            Me.columnCheckBFTB = New Global.System.Data.DataColumn("CheckBFTB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBFTB)
            Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnTotalUnitsBF = New Global.System.Data.DataColumn("TotalUnitsBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnitsBF)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New Global.System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnDollarCreated = New Global.System.Data.DataColumn("DollarCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New Global.System.Data.DataColumn("DollarReinvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New Global.System.Data.DataColumn("DollarRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New Global.System.Data.DataColumn("DollarBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            Me.columnGAV = New Global.System.Data.DataColumn("GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnGAVx = New Global.System.Data.DataColumn("GAVx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAVx)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnNAVx = New Global.System.Data.DataColumn("NAVx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVx)
            Me.columnEquityLoc = New Global.System.Data.DataColumn("EquityLoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityLoc)
            Me.columnEquityFXN = New Global.System.Data.DataColumn("EquityFXN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityFXN)
            Me.columnBondLoc = New Global.System.Data.DataColumn("BondLoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondLoc)
            Me.columnBondFXN = New Global.System.Data.DataColumn("BondFXN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondFXN)
            Me.columnTrusts = New Global.System.Data.DataColumn("Trusts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusts)
            Me.columnRepo = New Global.System.Data.DataColumn("Repo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepo)
            Me.columnDevMV = New Global.System.Data.DataColumn("DevMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevMV)
            Me.columnOthersMV = New Global.System.Data.DataColumn("OthersMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersMV)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnCashFX = New Global.System.Data.DataColumn("CashFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFX)
            Me.columnTradeDebtor = New Global.System.Data.DataColumn("TradeDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDebtor)
            Me.columnTradeCreditor = New Global.System.Data.DataColumn("TradeCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeCreditor)
            Me.columnMngtDebtor = New Global.System.Data.DataColumn("MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnMngtCreditor = New Global.System.Data.DataColumn("MngtCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtCreditor)
            Me.columnDivAccrual = New Global.System.Data.DataColumn("DivAccrual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivAccrual)
            Me.columnDivTaxRec = New Global.System.Data.DataColumn("DivTaxRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivTaxRec)
            Me.columnOthDebtor = New Global.System.Data.DataColumn("OthDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDebtor)
            Me.columnOthCreditor = New Global.System.Data.DataColumn("OthCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCreditor)
            Me.columnProTax = New Global.System.Data.DataColumn("ProTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProTax)
            Me.columnProDefTax = New Global.System.Data.DataColumn("ProDefTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDefTax)
            Me.columnProDistri = New Global.System.Data.DataColumn("ProDistri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDistri)
            Me.columnOthers = New Global.System.Data.DataColumn("Others", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            Me.columnSumCF = New Global.System.Data.DataColumn("SumCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCF)
            Me.columnMngFeeBF = New Global.System.Data.DataColumn("MngFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBF)
            Me.columnMngRebateBF = New Global.System.Data.DataColumn("MngRebateBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBF)
            Me.columnTrusteeFeeBF = New Global.System.Data.DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnAuditorFeeBF = New Global.System.Data.DataColumn("AuditorFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeBF)
            Me.columnCustodianFeeBF = New Global.System.Data.DataColumn("CustodianFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeBF)
            Me.columnBrokerageFeeBF = New Global.System.Data.DataColumn("BrokerageFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeBF)
            Me.columnOthCharges1BF = New Global.System.Data.DataColumn("OthCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1BF)
            Me.columnOthCharges2BF = New Global.System.Data.DataColumn("OthCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2BF)
            Me.columnLicensesFeesBF = New Global.System.Data.DataColumn("LicensesFeesBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFeesBF)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnOneDayMngRebate = New Global.System.Data.DataColumn("OneDayMngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayMngRebate)
            Me.columnDistribution = New Global.System.Data.DataColumn("Distribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistribution)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnAuditorFee = New Global.System.Data.DataColumn("AuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFee)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnOneDayCustodianFee = New Global.System.Data.DataColumn("OneDayCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayCustodianFee)
            Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnOneDayBrokerageFee = New Global.System.Data.DataColumn("OneDayBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayBrokerageFee)
            Me.columnOthCharges1 = New Global.System.Data.DataColumn("OthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1)
            Me.columnOthCharges2 = New Global.System.Data.DataColumn("OthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2)
            Me.columnLicensesFees = New Global.System.Data.DataColumn("LicensesFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFees)
            Me.columnTaxAllowExp = New Global.System.Data.DataColumn("TaxAllowExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAllowExp)
            Me.columnTaxGrossIncomeChrg = New Global.System.Data.DataColumn("TaxGrossIncomeChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGrossIncomeChrg)
            Me.columnTaxAggregrateGrossInc = New Global.System.Data.DataColumn("TaxAggregrateGrossInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAggregrateGrossInc)
            Me.columnTaxInc = New Global.System.Data.DataColumn("TaxInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInc)
            Me.columnTaxIncToday = New Global.System.Data.DataColumn("TaxIncToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIncToday)
            Me.columnTaxDefToday = New Global.System.Data.DataColumn("TaxDefToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDefToday)
            Me.columnFXDivDebtors = New Global.System.Data.DataColumn("FXDivDebtors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDivDebtors)
            Me.columnFXDebtors = New Global.System.Data.DataColumn("FXDebtors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDebtors)
            Me.columnFXCreditors = New Global.System.Data.DataColumn("FXCreditors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXCreditors)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnAuditorFeeAmt = New Global.System.Data.DataColumn("AuditorFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeAmt)
            Me.columnCustodianFeeRate = New Global.System.Data.DataColumn("CustodianFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeRate)
            Me.columnBrokerageFeeRate = New Global.System.Data.DataColumn("BrokerageFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeRate)
            Me.columnOthCharges1Rate = New Global.System.Data.DataColumn("OthCharges1Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1Rate)
            Me.columnOthCharges2Rate = New Global.System.Data.DataColumn("OthCharges2Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2Rate)
            Me.columnLicenseFeeRate = New Global.System.Data.DataColumn("LicenseFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFeeRate)
            Me.columnGSTFeeRate = New Global.System.Data.DataColumn("GSTFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFeeRate)
            Me.columnOtherFeeAmt = New Global.System.Data.DataColumn("OtherFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFeeAmt)
            Me.columnMinTrusteeFeeAmt = New Global.System.Data.DataColumn("MinTrusteeFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinTrusteeFeeAmt)
            Me.columnBenchmarkIndex = New Global.System.Data.DataColumn("BenchmarkIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmarkIndex)
            Me.columnBuySellDiff = New Global.System.Data.DataColumn("BuySellDiff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellDiff)
            Me.columnFeeCalcMethod = New Global.System.Data.DataColumn("FeeCalcMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeCalcMethod)
            Me.columnTaxCalcMethod = New Global.System.Data.DataColumn("TaxCalcMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCalcMethod)
            Me.columnRebateMethod = New Global.System.Data.DataColumn("RebateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateMethod)
            Me.columnUnitCreationMethod = New Global.System.Data.DataColumn("UnitCreationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationMethod)
            Me.columnUnitCreationSettLag = New Global.System.Data.DataColumn("UnitCreationSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationSettLag)
            Me.columnUnitCancellationSettLag = New Global.System.Data.DataColumn("UnitCancellationSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCancellationSettLag)
            Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseFlag)
            Me.columnPubPriceRnding = New Global.System.Data.DataColumn("PubPriceRnding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPubPriceRnding)
            Me.columnOvrMngFee = New Global.System.Data.DataColumn("OvrMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngFee)
            Me.columnOvrMngRebate = New Global.System.Data.DataColumn("OvrMngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngRebate)
            Me.columnOvrTrusteeFee = New Global.System.Data.DataColumn("OvrTrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTrusteeFee)
            Me.columnOvrCustodianFee = New Global.System.Data.DataColumn("OvrCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrCustodianFee)
            Me.columnOvrTaxIncToday = New Global.System.Data.DataColumn("OvrTaxIncToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxIncToday)
            Me.columnOvrTaxDefToday = New Global.System.Data.DataColumn("OvrTaxDefToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxDefToday)
            Me.columnOvrDistribution = New Global.System.Data.DataColumn("OvrDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrDistribution)
            Me.columnOvrAuditorFee = New Global.System.Data.DataColumn("OvrAuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAuditorFee)
            Me.columnOvrOthCharges1 = New Global.System.Data.DataColumn("OvrOthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges1)
            Me.columnOvrOthCharges2 = New Global.System.Data.DataColumn("OvrOthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges2)
            Me.columnOvrLicenseFee = New Global.System.Data.DataColumn("OvrLicenseFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrLicenseFee)
            Me.columnOvrBrokerageFee = New Global.System.Data.DataColumn("OvrBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBrokerageFee)
            Me.columnDistriStatus = New Global.System.Data.DataColumn("DistriStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistriStatus)
            Me.columnExtFlag = New Global.System.Data.DataColumn("ExtFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFlag)
            Me.columnLastCalculation = New Global.System.Data.DataColumn("LastCalculation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalculation)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.columnBaseFundCode = New Global.System.Data.DataColumn("BaseFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFundCode)
            Me.columnqFundCode1 = New Global.System.Data.DataColumn("qFundCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode1)
            Me.columnNAVAdj = New Global.System.Data.DataColumn("NAVAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVAdj)
            Me.columnGSTRevChargeBF = New Global.System.Data.DataColumn("GSTRevChargeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevChargeBF)
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnOvrGSTRevCharge = New Global.System.Data.DataColumn("OvrGSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrGSTRevCharge)
            Me.columnOvrBuyPrice = New Global.System.Data.DataColumn("OvrBuyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBuyPrice)
            Me.columnGSTFlagMngFee = New Global.System.Data.DataColumn("GSTFlagMngFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagMngFee)
            Me.columnGSTFlagTrusteeFee = New Global.System.Data.DataColumn("GSTFlagTrusteeFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagTrusteeFee)
            Me.columnGSTFlagCustodianFee = New Global.System.Data.DataColumn("GSTFlagCustodianFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagCustodianFee)
            Me.columnGSTFlagAuditorFee = New Global.System.Data.DataColumn("GSTFlagAuditorFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAuditorFee)
            Me.columnGSTFlagOthCharges1 = New Global.System.Data.DataColumn("GSTFlagOthCharges1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges1)
            Me.columnGSTFlagOthCharges2 = New Global.System.Data.DataColumn("GSTFlagOthCharges2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges2)
            Me.columnGSTFlagLicenseFee = New Global.System.Data.DataColumn("GSTFlagLicenseFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagLicenseFee)
            Me.columnGSTFlagBrokerageFee = New Global.System.Data.DataColumn("GSTFlagBrokerageFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagBrokerageFee)
            Me.columnCalcFlag = New Global.System.Data.DataColumn("CalcFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcFlag)
            Me.columnRefFundCode = New Global.System.Data.DataColumn("RefFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnUnitRatio = New Global.System.Data.DataColumn("UnitRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRatio)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUPMethod = New Global.System.Data.DataColumn("UPMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMethod)
            Me.columnCheckVal = New Global.System.Data.DataColumn("CheckVal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckVal)
            Me.columnGrossPerfFeePrice = New Global.System.Data.DataColumn("GrossPerfFeePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnHWM = New Global.System.Data.DataColumn("HWM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnPerfFeeBF = New Global.System.Data.DataColumn("PerfFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeBF)
            Me.columnPerfFee = New Global.System.Data.DataColumn("PerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnGSTMngFee = New Global.System.Data.DataColumn("GSTMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTMngFee)
            Me.columnGSTTrusteeFee = New Global.System.Data.DataColumn("GSTTrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTTrusteeFee)
            Me.columnGSTAuditorFee = New Global.System.Data.DataColumn("GSTAuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAuditorFee)
            Me.columnGSTCustodianFee = New Global.System.Data.DataColumn("GSTCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCustodianFee)
            Me.columnGSTBrokerageFee = New Global.System.Data.DataColumn("GSTBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBrokerageFee)
            Me.columnGSTOthCharges1 = New Global.System.Data.DataColumn("GSTOthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges1)
            Me.columnGSTOthCharges2 = New Global.System.Data.DataColumn("GSTOthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges2)
            Me.columnGSTLicensesFees = New Global.System.Data.DataColumn("GSTLicensesFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTLicensesFees)
            Me.columnGSTPerfFee = New Global.System.Data.DataColumn("GSTPerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFee)
            Me.columnCustodianFeeAmt = New Global.System.Data.DataColumn("CustodianFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeAmt)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnOvrPerfFee = New Global.System.Data.DataColumn("OvrPerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFee)
            Me.columnGSTFlagPerfFee = New Global.System.Data.DataColumn("GSTFlagPerfFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFee)
            Me.columnBaseCurNAV = New Global.System.Data.DataColumn("BaseCurNAV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCurNAV)
            Me.columnFundName.ReadOnly = true
            Me.columnFundName.MaxLength = 50
            Me.columnUTFlag.ReadOnly = true
            Me.columnFundCycle.ReadOnly = true
            Me.columnqValDate.ReadOnly = true
            Me.columnqFundCode.ReadOnly = true
            Me.columnqFundCode.MaxLength = 15
            Me.columnLastValDate.ReadOnly = true
            Me.columnFrequency.ReadOnly = true
            Me.columnBuyPrice.ReadOnly = true
            Me.columnSellPrice.ReadOnly = true
            Me.columnValPrice.ReadOnly = true
            Me.columnValPriceBF.ReadOnly = true
            Me.columnValPriceB4Dist.ReadOnly = true
            Me.columnSecReturn.ReadOnly = true
            Me.columnBenchReturn.ReadOnly = true
            Me.columnPriceChange.ReadOnly = true
            Me.columnPriceChangeChk.ReadOnly = true
            Me.columnCshFXNGainBF.ReadOnly = true
            Me.columnCshFXNGain.ReadOnly = true
            Me.columnTranPnL.ReadOnly = true
            Me.columnUnrealisedGains.ReadOnly = true
            Me.columnNAVBF.ReadOnly = true
            Me.columnManJournal.ReadOnly = true
            Me.columnCheckZero.ReadOnly = true
            Me.columnFaceValueBF.ReadOnly = true
            Me.columnFaceValue.ReadOnly = true
            Me.columnFaceValueTran.ReadOnly = true
            Me.columnSecCostBF.ReadOnly = true
            Me.columnSecCost.ReadOnly = true
            Me.columnSecCostTran.ReadOnly = true
            Me.columnCheckZeroAll.ReadOnly = true
            Me.columnCheckTB.ReadOnly = true
            Me.columnCheckBS.ReadOnly = true
            Me.columnCheckBFTB.ReadOnly = true
            Me.columnTotalUnits.ReadOnly = true
            Me.columnTotalUnitsBF.ReadOnly = true
            Me.columnUnitsCreated.ReadOnly = true
            Me.columnUnitsReInvest.ReadOnly = true
            Me.columnUnitsRedeem.ReadOnly = true
            Me.columnUnitsBonus.ReadOnly = true
            Me.columnDollarCreated.ReadOnly = true
            Me.columnDollarReinvest.ReadOnly = true
            Me.columnDollarRedeem.ReadOnly = true
            Me.columnDollarBonus.ReadOnly = true
            Me.columnGAV.ReadOnly = true
            Me.columnGAVx.ReadOnly = true
            Me.columnNAV.ReadOnly = true
            Me.columnNAVx.ReadOnly = true
            Me.columnEquityLoc.ReadOnly = true
            Me.columnEquityFXN.ReadOnly = true
            Me.columnBondLoc.ReadOnly = true
            Me.columnBondFXN.ReadOnly = true
            Me.columnTrusts.ReadOnly = true
            Me.columnRepo.ReadOnly = true
            Me.columnDevMV.ReadOnly = true
            Me.columnOthersMV.ReadOnly = true
            Me.columnCash.ReadOnly = true
            Me.columnCashFX.ReadOnly = true
            Me.columnTradeDebtor.ReadOnly = true
            Me.columnTradeCreditor.ReadOnly = true
            Me.columnMngtDebtor.ReadOnly = true
            Me.columnMngtCreditor.ReadOnly = true
            Me.columnDivAccrual.ReadOnly = true
            Me.columnDivTaxRec.ReadOnly = true
            Me.columnOthDebtor.ReadOnly = true
            Me.columnOthCreditor.ReadOnly = true
            Me.columnProTax.ReadOnly = true
            Me.columnProDefTax.ReadOnly = true
            Me.columnProDistri.ReadOnly = true
            Me.columnOthers.ReadOnly = true
            Me.columnSumCF.ReadOnly = true
            Me.columnMngFeeBF.ReadOnly = true
            Me.columnMngRebateBF.ReadOnly = true
            Me.columnTrusteeFeeBF.ReadOnly = true
            Me.columnAuditorFeeBF.ReadOnly = true
            Me.columnCustodianFeeBF.ReadOnly = true
            Me.columnBrokerageFeeBF.ReadOnly = true
            Me.columnOthCharges1BF.ReadOnly = true
            Me.columnOthCharges2BF.ReadOnly = true
            Me.columnLicensesFeesBF.ReadOnly = true
            Me.columnMngFee.ReadOnly = true
            Me.columnMngRebate.ReadOnly = true
            Me.columnOneDayMngRebate.ReadOnly = true
            Me.columnDistribution.ReadOnly = true
            Me.columnTrusteeFee.ReadOnly = true
            Me.columnAuditorFee.ReadOnly = true
            Me.columnCustodianFee.ReadOnly = true
            Me.columnOneDayCustodianFee.ReadOnly = true
            Me.columnBrokerageFee.ReadOnly = true
            Me.columnOneDayBrokerageFee.ReadOnly = true
            Me.columnOthCharges1.ReadOnly = true
            Me.columnOthCharges2.ReadOnly = true
            Me.columnLicensesFees.ReadOnly = true
            Me.columnTaxAllowExp.ReadOnly = true
            Me.columnTaxGrossIncomeChrg.ReadOnly = true
            Me.columnTaxAggregrateGrossInc.ReadOnly = true
            Me.columnTaxInc.ReadOnly = true
            Me.columnTaxIncToday.ReadOnly = true
            Me.columnTaxDefToday.ReadOnly = true
            Me.columnFXDivDebtors.ReadOnly = true
            Me.columnFXDebtors.ReadOnly = true
            Me.columnFXCreditors.ReadOnly = true
            Me.columnTaxRate.ReadOnly = true
            Me.columnMngFeeRate.ReadOnly = true
            Me.columnTrusteeFeeRate.ReadOnly = true
            Me.columnAuditorFeeAmt.ReadOnly = true
            Me.columnCustodianFeeRate.ReadOnly = true
            Me.columnBrokerageFeeRate.ReadOnly = true
            Me.columnOthCharges1Rate.ReadOnly = true
            Me.columnOthCharges2Rate.ReadOnly = true
            Me.columnLicenseFeeRate.ReadOnly = true
            Me.columnGSTFeeRate.ReadOnly = true
            Me.columnOtherFeeAmt.ReadOnly = true
            Me.columnMinTrusteeFeeAmt.ReadOnly = true
            Me.columnBenchmarkIndex.ReadOnly = true
            Me.columnBenchmarkIndex.MaxLength = 20
            Me.columnBuySellDiff.ReadOnly = true
            Me.columnFeeCalcMethod.ReadOnly = true
            Me.columnFeeCalcMethod.MaxLength = 5
            Me.columnTaxCalcMethod.ReadOnly = true
            Me.columnTaxCalcMethod.MaxLength = 5
            Me.columnRebateMethod.ReadOnly = true
            Me.columnRebateMethod.MaxLength = 5
            Me.columnUnitCreationMethod.ReadOnly = true
            Me.columnUnitCreationMethod.MaxLength = 5
            Me.columnUnitCreationSettLag.ReadOnly = true
            Me.columnUnitCancellationSettLag.ReadOnly = true
            Me.columnCloseFlag.ReadOnly = true
            Me.columnCloseFlag.MaxLength = 5
            Me.columnPubPriceRnding.ReadOnly = true
            Me.columnOvrMngFee.ReadOnly = true
            Me.columnOvrMngRebate.ReadOnly = true
            Me.columnOvrTrusteeFee.ReadOnly = true
            Me.columnOvrCustodianFee.ReadOnly = true
            Me.columnOvrTaxIncToday.ReadOnly = true
            Me.columnOvrTaxDefToday.ReadOnly = true
            Me.columnOvrDistribution.ReadOnly = true
            Me.columnOvrAuditorFee.ReadOnly = true
            Me.columnOvrOthCharges1.ReadOnly = true
            Me.columnOvrOthCharges2.ReadOnly = true
            Me.columnOvrLicenseFee.ReadOnly = true
            Me.columnOvrBrokerageFee.ReadOnly = true
            Me.columnDistriStatus.ReadOnly = true
            Me.columnDistriStatus.MaxLength = 5
            Me.columnExtFlag.ReadOnly = true
            Me.columnLastCalculation.ReadOnly = true
            Me.columnRemarks.ReadOnly = true
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnKeyInDate.ReadOnly = true
            Me.columnKeyInBy.ReadOnly = true
            Me.columnKeyInBy.MaxLength = 20
            Me.columnUPMultiClassType.ReadOnly = true
            Me.columnBaseFundCode.ReadOnly = true
            Me.columnBaseFundCode.MaxLength = 15
            Me.columnqFundCode1.ReadOnly = true
            Me.columnqFundCode1.MaxLength = 15
            Me.columnNAVAdj.ReadOnly = true
            Me.columnGSTRevChargeBF.ReadOnly = true
            Me.columnGSTRevCharge.ReadOnly = true
            Me.columnOvrGSTRevCharge.ReadOnly = true
            Me.columnOvrBuyPrice.ReadOnly = true
            Me.columnGSTFlagMngFee.ReadOnly = true
            Me.columnGSTFlagTrusteeFee.ReadOnly = true
            Me.columnGSTFlagCustodianFee.ReadOnly = true
            Me.columnGSTFlagAuditorFee.ReadOnly = true
            Me.columnGSTFlagOthCharges1.ReadOnly = true
            Me.columnGSTFlagOthCharges2.ReadOnly = true
            Me.columnGSTFlagLicenseFee.ReadOnly = true
            Me.columnGSTFlagBrokerageFee.ReadOnly = true
            Me.columnCalcFlag.ReadOnly = true
            Me.columnRefFundCode.ReadOnly = true
            Me.columnRefFundCode.MaxLength = 15
            Me.columnqCurrencyCode.ReadOnly = true
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnUnitRatio.ReadOnly = true
            Me.columnExchgRate.ReadOnly = true
            Me.columnUPMethod.ReadOnly = true
            Me.columnCheckVal.ReadOnly = true
            Me.columnGrossPerfFeePrice.ReadOnly = true
            Me.columnHWM.ReadOnly = true
            Me.columnPerfFeeBF.ReadOnly = true
            Me.columnPerfFee.ReadOnly = true
            Me.columnGSTMngFee.ReadOnly = true
            Me.columnGSTTrusteeFee.ReadOnly = true
            Me.columnGSTAuditorFee.ReadOnly = true
            Me.columnGSTCustodianFee.ReadOnly = true
            Me.columnGSTBrokerageFee.ReadOnly = true
            Me.columnGSTOthCharges1.ReadOnly = true
            Me.columnGSTOthCharges2.ReadOnly = true
            Me.columnGSTLicensesFees.ReadOnly = true
            Me.columnGSTPerfFee.ReadOnly = true
            Me.columnCustodianFeeAmt.ReadOnly = true
            Me.columnPerfFeeRate.ReadOnly = true
            Me.columnOvrPerfFee.ReadOnly = true
            Me.columnGSTFlagPerfFee.ReadOnly = true
            Me.columnBaseCurNAV.ReadOnly = true
        End Sub
        
    End Class
    
End Class
End Namespace
