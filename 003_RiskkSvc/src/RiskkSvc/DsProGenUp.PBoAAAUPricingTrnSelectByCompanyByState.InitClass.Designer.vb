Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectByCompanyByStateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnLastValDate = New Global.System.Data.DataColumn("LastValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValDate)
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
            Me.columnCheckVal = New Global.System.Data.DataColumn("CheckVal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckVal)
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
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnDevMV = New Global.System.Data.DataColumn("DevMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevMV)
            Me.columnOthersMV = New Global.System.Data.DataColumn("OthersMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersMV)
            Me.columnCashFX = New Global.System.Data.DataColumn("CashFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFX)
            Me.columnTradeCreditor = New Global.System.Data.DataColumn("TradeCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeCreditor)
            Me.columnMngtDebtor = New Global.System.Data.DataColumn("MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnTradeDebtor = New Global.System.Data.DataColumn("TradeDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDebtor)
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
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnAuditorFeeAmt = New Global.System.Data.DataColumn("AuditorFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeAmt)
            Me.columnCustodianFeeRate = New Global.System.Data.DataColumn("CustodianFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeRate)
            Me.columnBrokerageFeeRate = New Global.System.Data.DataColumn("BrokerageFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeRate)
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
            Me.columnDistriStatus = New Global.System.Data.DataColumn("DistriStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistriStatus)
            Me.columnLastCalculation = New Global.System.Data.DataColumn("LastCalculation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalculation)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnOthCharges1 = New Global.System.Data.DataColumn("OthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1)
            Me.columnOthCharges2 = New Global.System.Data.DataColumn("OthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2)
            Me.columnLicensesFees = New Global.System.Data.DataColumn("LicensesFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFees)
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnOthCharges1Rate = New Global.System.Data.DataColumn("OthCharges1Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1Rate)
            Me.columnOthCharges2Rate = New Global.System.Data.DataColumn("OthCharges2Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2Rate)
            Me.columnLicenseFeeRate = New Global.System.Data.DataColumn("LicenseFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFeeRate)
            Me.columnGSTFeeRate = New Global.System.Data.DataColumn("GSTFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFeeRate)
            Me.columnOvrAuditorFee = New Global.System.Data.DataColumn("OvrAuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAuditorFee)
            Me.columnOvrOthCharges1 = New Global.System.Data.DataColumn("OvrOthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges1)
            Me.columnOvrOthCharges2 = New Global.System.Data.DataColumn("OvrOthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges2)
            Me.columnOvrLicenseFee = New Global.System.Data.DataColumn("OvrLicenseFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrLicenseFee)
            Me.columnOvrGSTRevCharge = New Global.System.Data.DataColumn("OvrGSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrGSTRevCharge)
            Me.columnOthCharges1BF = New Global.System.Data.DataColumn("OthCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1BF)
            Me.columnOthCharges2BF = New Global.System.Data.DataColumn("OthCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2BF)
            Me.columnLicensesFeesBF = New Global.System.Data.DataColumn("LicensesFeesBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFeesBF)
            Me.columnGSTRevChargeBF = New Global.System.Data.DataColumn("GSTRevChargeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevChargeBF)
            Me.columnOvrBrokerageFee = New Global.System.Data.DataColumn("OvrBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBrokerageFee)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 50
            Me.columnUTFlag.AllowDBNull = false
            Me.columnFundCycle.AllowDBNull = false
            Me.columnMngFeeRate.MaxLength = 300
            Me.columnTrusteeFeeRate.MaxLength = 300
            Me.columnCustodianFeeRate.MaxLength = 300
            Me.columnBrokerageFeeRate.MaxLength = 300
            Me.columnBenchmarkIndex.MaxLength = 20
            Me.columnFeeCalcMethod.MaxLength = 5
            Me.columnTaxCalcMethod.MaxLength = 5
            Me.columnRebateMethod.MaxLength = 5
            Me.columnUnitCreationMethod.MaxLength = 5
            Me.columnCloseFlag.MaxLength = 5
            Me.columnDistriStatus.MaxLength = 5
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnKeyInBy.MaxLength = 20
            Me.columnOthCharges1Rate.MaxLength = 300
            Me.columnLicenseFeeRate.MaxLength = 300
            Me.columnUPMultiClassType.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoAAAUPricingTrnSelectByCompanyByStateRow() As pBoAAAUPricingTrnSelectByCompanyByStateRow
            Return CType(Me.NewRow,pBoAAAUPricingTrnSelectByCompanyByStateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoAAAUPricingTrnSelectByCompanyByStateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoAAAUPricingTrnSelectByCompanyByStateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pBoAAAUPricingTrnSelectByCompanyByStateRowChangedEvent) Is Nothing) Then
                RaiseEvent pBoAAAUPricingTrnSelectByCompanyByStateRowChanged(Me, New pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectByCompanyByStateRow), e.Action))
            End If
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
            attribute2.FixedValue = "pBoAAAUPricingTrnSelectByCompanyByStateDataTable"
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
