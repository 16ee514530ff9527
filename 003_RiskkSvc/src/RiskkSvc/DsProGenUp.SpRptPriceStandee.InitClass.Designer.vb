Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spRptPriceStandeeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefixMap)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNDSource)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnPaymentEntityFor = New Global.System.Data.DataColumn("PaymentEntityFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityFor)
            Me.columnForeignLiquidityCurr = New Global.System.Data.DataColumn("ForeignLiquidityCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignLiquidityCurr)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADINo)
            Me.columnEqtMonitorFlag = New Global.System.Data.DataColumn("EqtMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtMonitorFlag)
            Me.columnBndMonitorFlag = New Global.System.Data.DataColumn("BndMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndMonitorFlag)
            Me.columnFundPaidUpCapital = New Global.System.Data.DataColumn("FundPaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPaidUpCapital)
            Me.columnMgsFlag = New Global.System.Data.DataColumn("MgsFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgsFlag)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnFinanceYrStart = New Global.System.Data.DataColumn("FinanceYrStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrStart)
            Me.columnFinanceYrEnd = New Global.System.Data.DataColumn("FinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrEnd)
            Me.columnNomFinanceYrEnd = New Global.System.Data.DataColumn("NomFinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFinanceYrEnd)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnqCshCPGroup = New Global.System.Data.DataColumn("qCshCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshCPGroup)
            Me.columnMaxTenor = New Global.System.Data.DataColumn("MaxTenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxTenor)
            Me.columnSMFIslamic = New Global.System.Data.DataColumn("SMFIslamic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMFIslamic)
            Me.columnLimitGrp = New Global.System.Data.DataColumn("LimitGrp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitGrp)
            Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageFlag)
            Me.column7DLimit = New Global.System.Data.DataColumn("7DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7DLimit")
            Me.column7DLimit.ExtendedProperties.Add("Generator_UserColumnName", "7DLimit")
            MyBase.Columns.Add(Me.column7DLimit)
            Me.column31DLimit = New Global.System.Data.DataColumn("31DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column31DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31DLimit")
            Me.column31DLimit.ExtendedProperties.Add("Generator_UserColumnName", "31DLimit")
            MyBase.Columns.Add(Me.column31DLimit)
            Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundType)
            Me.columnBndInLimit = New Global.System.Data.DataColumn("BndInLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndInLimit)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnFundSortIndex = New Global.System.Data.DataColumn("FundSortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundSortIndex)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnManagementFee = New Global.System.Data.DataColumn("ManagementFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnForeignFlag = New Global.System.Data.DataColumn("ForeignFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignFlag)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG1)
            Me.columnFG2 = New Global.System.Data.DataColumn("FG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG2)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnIC = New Global.System.Data.DataColumn("IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIC)
            Me.columnKWSPCode = New Global.System.Data.DataColumn("KWSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKWSPCode)
            Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmark)
            Me.columnqIndexBenchmarkPlus = New Global.System.Data.DataColumn("qIndexBenchmarkPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmarkPlus)
            Me.columnStampDutyFlag = New Global.System.Data.DataColumn("StampDutyFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDutyFlag)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationMethod)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqModalCode = New Global.System.Data.DataColumn("qModalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqModalCode)
            Me.columnBondProcess = New Global.System.Data.DataColumn("BondProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondProcess)
            Me.columnExtBnkAcc = New Global.System.Data.DataColumn("ExtBnkAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBnkAcc)
            Me.columnPayMgtFeeFlag = New Global.System.Data.DataColumn("PayMgtFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMgtFeeFlag)
            Me.columnPayOthFeeFlag = New Global.System.Data.DataColumn("PayOthFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayOthFeeFlag)
            Me.columnHiddenName1 = New Global.System.Data.DataColumn("HiddenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName1)
            Me.columnHiddenName2 = New Global.System.Data.DataColumn("HiddenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName2)
            Me.columnHiddenAdd1 = New Global.System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd1)
            Me.columnHiddenAdd2 = New Global.System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd2)
            Me.columnHiddenAdd3 = New Global.System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd3)
            Me.columnUPCapSettLeg = New Global.System.Data.DataColumn("UPCapSettLeg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCapSettLeg)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpFlag = New Global.System.Data.DataColumn("ExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpFlag)
            Me.columnMonitorFlag = New Global.System.Data.DataColumn("MonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorFlag)
            Me.columnRollEOYFlag = New Global.System.Data.DataColumn("RollEOYFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollEOYFlag)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.columnqFundCode1 = New Global.System.Data.DataColumn("qFundCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode1)
            Me.columnFundCategory = New Global.System.Data.DataColumn("FundCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCategory)
            Me.columnIcssGroup = New Global.System.Data.DataColumn("IcssGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcssGroup)
            Me.columnInternal = New Global.System.Data.DataColumn("Internal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal)
            Me.columnLipperCode = New Global.System.Data.DataColumn("LipperCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipperCode)
            Me.columnPurpose = New Global.System.Data.DataColumn("Purpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurpose)
            Me.columnValuationFundGrp = New Global.System.Data.DataColumn("ValuationFundGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationFundGrp)
            Me.columnClientType = New Global.System.Data.DataColumn("ClientType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientType)
            Me.columnClientRegion = New Global.System.Data.DataColumn("ClientRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientRegion)
            Me.columnFundServiceChg = New Global.System.Data.DataColumn("FundServiceChg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundServiceChg)
            Me.columnSkipAmortAccre = New Global.System.Data.DataColumn("SkipAmortAccre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipAmortAccre)
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode2 = New Global.System.Data.DataColumn("qFundCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode2)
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
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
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
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnTrusteeFee1 = New Global.System.Data.DataColumn("TrusteeFee1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee1)
            Me.columnAuditorFee = New Global.System.Data.DataColumn("AuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFee)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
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
            Me.columnDistriStatus = New Global.System.Data.DataColumn("DistriStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistriStatus)
            Me.columnCycle2Date = New Global.System.Data.DataColumn("Cycle2Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle2Date)
            Me.columnFundServiceChg1 = New Global.System.Data.DataColumn("FundServiceChg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundServiceChg1)
            Me.columnMngFeeRateC = New Global.System.Data.DataColumn("MngFeeRateC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRateC)
            Me.columnqFundCode.MaxLength = 18
            Me.columnFundPrefix.AllowDBNull = false
            Me.columnFundPrefix.MaxLength = 6
            Me.columnFundPrefixMap.AllowDBNull = false
            Me.columnFundPrefixMap.MaxLength = 20
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 50
            Me.columnFundDesc.AllowDBNull = false
            Me.columnFundDesc.MaxLength = 1073741823
            Me.columnBNDSource.AllowDBNull = false
            Me.columnEQTSource.AllowDBNull = false
            Me.columnFXSource.AllowDBNull = false
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnPaymentEntityLoc.AllowDBNull = false
            Me.columnPaymentEntityLoc.MaxLength = 20
            Me.columnPaymentEntityFor.AllowDBNull = false
            Me.columnPaymentEntityFor.MaxLength = 20
            Me.columnForeignLiquidityCurr.AllowDBNull = false
            Me.columnForeignLiquidityCurr.MaxLength = 3
            Me.columnqManagerCode.AllowDBNull = false
            Me.columnqManagerCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnADI.AllowDBNull = false
            Me.columnADI.MaxLength = 20
            Me.columnADINo.AllowDBNull = false
            Me.columnADINo.MaxLength = 20
            Me.columnEqtMonitorFlag.AllowDBNull = false
            Me.columnBndMonitorFlag.AllowDBNull = false
            Me.columnFundPaidUpCapital.AllowDBNull = false
            Me.columnMgsFlag.AllowDBNull = false
            Me.columnqCDSAcc.AllowDBNull = false
            Me.columnqCDSAcc.MaxLength = 19
            Me.columnFinanceYrStart.AllowDBNull = false
            Me.columnFinanceYrEnd.AllowDBNull = false
            Me.columnNomFinanceYrEnd.AllowDBNull = false
            Me.columnPlaceFlag.AllowDBNull = false
            Me.columnqCshCPGroup.AllowDBNull = false
            Me.columnqCshCPGroup.MaxLength = 15
            Me.columnMaxTenor.AllowDBNull = false
            Me.columnSMFIslamic.AllowDBNull = false
            Me.columnLimitGrp.AllowDBNull = false
            Me.columnPrintPageFlag.AllowDBNull = false
            Me.column7DLimit.AllowDBNull = false
            Me.column31DLimit.AllowDBNull = false
            Me.columnCreditLimit.AllowDBNull = false
            Me.columnqFundType.AllowDBNull = false
            Me.columnBndInLimit.AllowDBNull = false
            Me.columnInactive.AllowDBNull = false
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnFundSortIndex.AllowDBNull = false
            Me.columnSpecialValuation.AllowDBNull = false
            Me.columnManagementFee.AllowDBNull = false
            Me.columnManagementFee.MaxLength = 5
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnTrusteeFee.MaxLength = 5
            Me.columnForeignFlag.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnFG1.AllowDBNull = false
            Me.columnFG1.MaxLength = 20
            Me.columnFG2.AllowDBNull = false
            Me.columnFG2.MaxLength = 20
            Me.columnContactPerson.AllowDBNull = false
            Me.columnContactPerson.MaxLength = 100
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 150
            Me.columnqCity.AllowDBNull = false
            Me.columnqCity.MaxLength = 5
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 16
            Me.columnqState.AllowDBNull = false
            Me.columnqState.MaxLength = 5
            Me.columnqCountry.AllowDBNull = false
            Me.columnqCountry.MaxLength = 2
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 128
            Me.columnWebsite.AllowDBNull = false
            Me.columnWebsite.MaxLength = 128
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 150
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 150
            Me.columnIC.AllowDBNull = false
            Me.columnIC.MaxLength = 15
            Me.columnKWSPCode.AllowDBNull = false
            Me.columnKWSPCode.MaxLength = 50
            Me.columnqIndexBenchmark.AllowDBNull = false
            Me.columnqIndexBenchmark.MaxLength = 20
            Me.columnqIndexBenchmarkPlus.AllowDBNull = false
            Me.columnStampDutyFlag.AllowDBNull = false
            Me.columnIslamic.AllowDBNull = false
            Me.columnValuationMethod.AllowDBNull = false
            Me.columnFundCycle.AllowDBNull = false
            Me.columnqModalCode.AllowDBNull = false
            Me.columnqModalCode.MaxLength = 20
            Me.columnBondProcess.AllowDBNull = false
            Me.columnExtBnkAcc.AllowDBNull = false
            Me.columnExtBnkAcc.MaxLength = 30
            Me.columnPayMgtFeeFlag.AllowDBNull = false
            Me.columnPayOthFeeFlag.AllowDBNull = false
            Me.columnHiddenName1.AllowDBNull = false
            Me.columnHiddenName1.MaxLength = 50
            Me.columnHiddenName2.AllowDBNull = false
            Me.columnHiddenName2.MaxLength = 50
            Me.columnHiddenAdd1.AllowDBNull = false
            Me.columnHiddenAdd1.MaxLength = 150
            Me.columnHiddenAdd2.AllowDBNull = false
            Me.columnHiddenAdd2.MaxLength = 150
            Me.columnHiddenAdd3.AllowDBNull = false
            Me.columnHiddenAdd3.MaxLength = 150
            Me.columnUPCapSettLeg.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnExpFlag.AllowDBNull = false
            Me.columnMonitorFlag.AllowDBNull = false
            Me.columnRollEOYFlag.AllowDBNull = false
            Me.columnUPMultiClassType.AllowDBNull = false
            Me.columnqFundCode1.AllowDBNull = false
            Me.columnqFundCode1.MaxLength = 15
            Me.columnFundCategory.ReadOnly = true
            Me.columnFundCategory.MaxLength = 150
            Me.columnIcssGroup.ReadOnly = true
            Me.columnIcssGroup.MaxLength = 150
            Me.columnInternal.ReadOnly = true
            Me.columnInternal.MaxLength = 150
            Me.columnLipperCode.ReadOnly = true
            Me.columnLipperCode.MaxLength = 150
            Me.columnPurpose.ReadOnly = true
            Me.columnPurpose.MaxLength = 150
            Me.columnValuationFundGrp.ReadOnly = true
            Me.columnValuationFundGrp.MaxLength = 150
            Me.columnClientType.ReadOnly = true
            Me.columnClientType.MaxLength = 150
            Me.columnClientRegion.ReadOnly = true
            Me.columnClientRegion.MaxLength = 150
            Me.columnFundServiceChg.ReadOnly = true
            Me.columnFundServiceChg.MaxLength = 150
            Me.columnSkipAmortAccre.AllowDBNull = false
            Me.columnqValDate.ReadOnly = true
            Me.columnqFundCode2.ReadOnly = true
            Me.columnqFundCode2.MaxLength = 18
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
            Me.columnNAV.ReadOnly = true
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
            Me.columnMngFee.ReadOnly = true
            Me.columnMngRebate.ReadOnly = true
            Me.columnTrusteeFee1.ReadOnly = true
            Me.columnAuditorFee.ReadOnly = true
            Me.columnCustodianFee.ReadOnly = true
            Me.columnBrokerageFee.ReadOnly = true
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
            Me.columnMngFeeRate.MaxLength = 300
            Me.columnTrusteeFeeRate.ReadOnly = true
            Me.columnTrusteeFeeRate.MaxLength = 300
            Me.columnAuditorFeeAmt.ReadOnly = true
            Me.columnCustodianFeeRate.ReadOnly = true
            Me.columnCustodianFeeRate.MaxLength = 300
            Me.columnBrokerageFeeRate.ReadOnly = true
            Me.columnBrokerageFeeRate.MaxLength = 300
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
            Me.columnCloseFlag.ReadOnly = true
            Me.columnCloseFlag.MaxLength = 5
            Me.columnPubPriceRnding.ReadOnly = true
            Me.columnOvrMngFee.ReadOnly = true
            Me.columnOvrMngRebate.ReadOnly = true
            Me.columnOvrTrusteeFee.ReadOnly = true
            Me.columnOvrCustodianFee.ReadOnly = true
            Me.columnOvrTaxIncToday.ReadOnly = true
            Me.columnOvrTaxDefToday.ReadOnly = true
            Me.columnDistriStatus.ReadOnly = true
            Me.columnDistriStatus.MaxLength = 5
            Me.columnCycle2Date.ReadOnly = true
            Me.columnFundServiceChg1.ReadOnly = true
            Me.columnFundServiceChg1.MaxLength = 150
            Me.columnMngFeeRateC.ReadOnly = true
            Me.columnMngFeeRateC.MaxLength = 300
        End Sub
        
    End Class
    
End Class
End Namespace
