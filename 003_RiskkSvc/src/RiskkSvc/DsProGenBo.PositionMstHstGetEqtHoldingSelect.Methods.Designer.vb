Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevCostFC)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnRefMarketValueFC = New Global.System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMarketValueFC)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            Me.columnDRGainsStock = New Global.System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRGainsStock)
            Me.columnCRGainsStock = New Global.System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRGainsStock)
            Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
            Me.columnDRGainsExchg = New Global.System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRGainsExchg)
            Me.columnCRGainsExchg = New Global.System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRGainsExchg)
            Me.columnTIncome = New Global.System.Data.DataColumn("TIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIncome)
            Me.columnTRealisedGain = New Global.System.Data.DataColumn("TRealisedGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRealisedGain)
            Me.columnTRealisedGainFX = New Global.System.Data.DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRealisedGainFX)
            Me.columnTUnrealisedGainsStock = New Global.System.Data.DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
            Me.columnTUnrealisedGainsExchg = New Global.System.Data.DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
            Me.columnValGains = New Global.System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValGains)
            Me.columnCheckValReturn = New Global.System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckValReturn)
            Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnDRAccruedInt = New Global.System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAccruedInt)
            Me.columnCRAccruedInt = New Global.System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRAccruedInt)
            Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreation)
            Me.columnDRAmortAccre = New Global.System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAmortAccre)
            Me.columnCRAmortAccre = New Global.System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRAmortAccre)
            Me.columnDiminution = New Global.System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiminution)
            Me.columnDRDiminution = New Global.System.Data.DataColumn("DRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRDiminution)
            Me.columnCRDiminution = New Global.System.Data.DataColumn("CRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRDiminution)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnBndCalc_c = New Global.System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCalc_c)
            Me.columnExFaceValue = New Global.System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExFaceValue)
            Me.columnExPreAcq = New Global.System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExPreAcq)
            Me.columnExPreAcqSC = New Global.System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExPreAcqSC)
            Me.columnPreAcqSC = New Global.System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreAcqSC)
            Me.columnTestValue = New Global.System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestValue)
            Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaHedgeTagKey)
            Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMultiEvtFlag)
            Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDelta)
            Me.columnValFlag = New Global.System.Data.DataColumn("ValFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValFlag)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnMaturityProfit = New Global.System.Data.DataColumn("MaturityProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityProfit)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqStockCode1 = New Global.System.Data.DataColumn("qStockCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode1)
            Me.columnqEqtLink = New Global.System.Data.DataColumn("qEqtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink)
            Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnqCshLink = New Global.System.Data.DataColumn("qCshLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink)
            Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceAssetClass)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqProductType1 = New Global.System.Data.DataColumn("qProductType1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType1)
            Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnqIntSector1 = New Global.System.Data.DataColumn("qIntSector1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector1)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnLowCostMV = New Global.System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnKeyInDate1 = New Global.System.Data.DataColumn("KeyInDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate1)
            Me.columnKeyInBy1 = New Global.System.Data.DataColumn("KeyInBy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy1)
            Me.columnRebatableFlag = New Global.System.Data.DataColumn("RebatableFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebatableFlag)
            Me.columnRebateFeeRate = New Global.System.Data.DataColumn("RebateFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateFeeRate)
            Me.columnIDSource = New Global.System.Data.DataColumn("IDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSource)
            Me.columnqEqtLink1 = New Global.System.Data.DataColumn("qEqtLink1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink1)
            Me.columnPaidUpCapital = New Global.System.Data.DataColumn("PaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidUpCapital)
            Me.columnUnitTrust = New Global.System.Data.DataColumn("UnitTrust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitTrust)
            Me.columnqStockType = New Global.System.Data.DataColumn("qStockType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockType)
            Me.columnBoard1 = New Global.System.Data.DataColumn("Board1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard1)
            Me.columnTranCall = New Global.System.Data.DataColumn("TranCall", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranCall)
            Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchange)
            Me.columnOtherCode1 = New Global.System.Data.DataColumn("OtherCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherCode1)
            Me.columnOtherCode2 = New Global.System.Data.DataColumn("OtherCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherCode2)
            Me.columnForeignStock = New Global.System.Data.DataColumn("ForeignStock", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignStock)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnExerciseDate = New Global.System.Data.DataColumn("ExerciseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExerciseDate)
            Me.columnParVal = New Global.System.Data.DataColumn("ParVal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParVal)
            Me.columnMaturityDate1 = New Global.System.Data.DataColumn("MaturityDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate1)
            Me.columnEqtCustAddDesc = New Global.System.Data.DataColumn("EqtCustAddDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtCustAddDesc)
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnDevCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnRefMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnExchgRate.AllowDBNull = false
            Me.columnUnrealisedGainsStock.AllowDBNull = false
            Me.columnDRGainsStock.AllowDBNull = false
            Me.columnDRGainsStock.MaxLength = 20
            Me.columnCRGainsStock.AllowDBNull = false
            Me.columnCRGainsStock.MaxLength = 20
            Me.columnUnrealisedGainsExchg.AllowDBNull = false
            Me.columnDRGainsExchg.AllowDBNull = false
            Me.columnDRGainsExchg.MaxLength = 20
            Me.columnCRGainsExchg.AllowDBNull = false
            Me.columnCRGainsExchg.MaxLength = 20
            Me.columnTIncome.AllowDBNull = false
            Me.columnTRealisedGain.AllowDBNull = false
            Me.columnTRealisedGainFX.AllowDBNull = false
            Me.columnTUnrealisedGainsStock.AllowDBNull = false
            Me.columnTUnrealisedGainsExchg.AllowDBNull = false
            Me.columnValGains.AllowDBNull = false
            Me.columnCheckValReturn.AllowDBNull = false
            Me.columnRatio.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnDRAccruedInt.AllowDBNull = false
            Me.columnDRAccruedInt.MaxLength = 20
            Me.columnCRAccruedInt.AllowDBNull = false
            Me.columnCRAccruedInt.MaxLength = 20
            Me.columnAmortAccreation.AllowDBNull = false
            Me.columnDRAmortAccre.AllowDBNull = false
            Me.columnDRAmortAccre.MaxLength = 20
            Me.columnCRAmortAccre.AllowDBNull = false
            Me.columnCRAmortAccre.MaxLength = 20
            Me.columnDiminution.AllowDBNull = false
            Me.columnDRDiminution.AllowDBNull = false
            Me.columnDRDiminution.MaxLength = 20
            Me.columnCRDiminution.AllowDBNull = false
            Me.columnCRDiminution.MaxLength = 20
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqIntSector.AllowDBNull = false
            Me.columnqRank.AllowDBNull = false
            Me.columnBoard.AllowDBNull = false
            Me.columnBoard.MaxLength = 2
            Me.columnCloseCycle.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnBndCalc_c.AllowDBNull = false
            Me.columnExFaceValue.AllowDBNull = false
            Me.columnExPreAcq.AllowDBNull = false
            Me.columnExPreAcqSC.AllowDBNull = false
            Me.columnPreAcqSC.AllowDBNull = false
            Me.columnTestValue.AllowDBNull = false
            Me.columnvaHedgeTagKey.AllowDBNull = false
            Me.columnvaHedgeTagKey.MaxLength = 30
            Me.columniMultiEvtFlag.AllowDBNull = false
            Me.columnfPriceMultiple.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            Me.columniDelta.AllowDBNull = false
            Me.columnValFlag.AllowDBNull = false
            Me.columnDuration.AllowDBNull = false
            Me.columnMaturityProfit.AllowDBNull = false
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columnBCC.AllowDBNull = false
            Me.columnBCC.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnqStockCode1.MaxLength = 50
            Me.columnqEqtLink.MaxLength = 50
            Me.columnqBndLink.MaxLength = 50
            Me.columnqCshLink.MaxLength = 50
            Me.columnqDerLink.MaxLength = 50
            Me.columnISINCode.MaxLength = 50
            Me.columnqAssetClass.MaxLength = 10
            Me.columnComplianceAssetClass.MaxLength = 10
            Me.columnStockName.MaxLength = 50
            Me.columnDescription.MaxLength = 70
            Me.columnqProductType1.MaxLength = 3
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCountryID.MaxLength = 2
            Me.columnKeyInBy1.MaxLength = 20
            Me.columnqEqtLink1.MaxLength = 50
            Me.columnUnitTrust.MaxLength = 3
            Me.columnqStockType.MaxLength = 3
            Me.columnBoard1.MaxLength = 2
            Me.columnExchange.MaxLength = 10
            Me.columnOtherCode1.MaxLength = 20
            Me.columnOtherCode2.MaxLength = 20
            Me.columnEqtCustAddDesc.MaxLength = 70
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow() As pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow
            Return CType(Me.NewRow,pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChangedEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChanged(Me, New pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChangingEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChanging(Me, New pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowDeleted(Me, New pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
