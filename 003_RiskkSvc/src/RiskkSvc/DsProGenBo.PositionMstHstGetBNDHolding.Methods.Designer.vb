Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstGetBNDHoldingRow)
        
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
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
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
            Me.columnBndSecqRank = New Global.System.Data.DataColumn("BndSecqRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecqRank)
            Me.columnRatingAgency = New Global.System.Data.DataColumn("RatingAgency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingAgency)
            Me.columnSingleIssue = New Global.System.Data.DataColumn("SingleIssue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSingleIssue)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.columnBndSecMaturityDate = New Global.System.Data.DataColumn("BndSecMaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecMaturityDate)
            Me.columnExcelBasis = New Global.System.Data.DataColumn("ExcelBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelBasis)
            Me.columnHolBasis = New Global.System.Data.DataColumn("HolBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolBasis)
            Me.columnSpread = New Global.System.Data.DataColumn("Spread", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpread)
            Me.columnLCDAdj = New Global.System.Data.DataColumn("LCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCDAdj)
            Me.columnNCDAdj = New Global.System.Data.DataColumn("NCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCDAdj)
            Me.columnBndSecLCD = New Global.System.Data.DataColumn("BndSecLCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecLCD)
            Me.columnBndSecNCD = New Global.System.Data.DataColumn("BndSecNCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecNCD)
            Me.columnMaturityDate4NCD = New Global.System.Data.DataColumn("MaturityDate4NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate4NCD)
            Me.columnqBondType = New Global.System.Data.DataColumn("qBondType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBondType)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnCreditScore = New Global.System.Data.DataColumn("CreditScore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditScore)
            Me.columnBndCustodian = New Global.System.Data.DataColumn("BndCustodian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCustodian)
            Me.columnSecuredFlag = New Global.System.Data.DataColumn("SecuredFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecuredFlag)
            Me.columnForeignStock = New Global.System.Data.DataColumn("ForeignStock", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignStock)
            Me.columnCallableDate = New Global.System.Data.DataColumn("CallableDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallableDate)
            Me.columnBndTypeDesc = New Global.System.Data.DataColumn("BndTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndTypeDesc)
            Me.columnTerm = New Global.System.Data.DataColumn("Term", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnPayCoupon = New Global.System.Data.DataColumn("PayCoupon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayCoupon)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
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
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnqBndLink.AllowDBNull = false
            Me.columnqBndLink.MaxLength = 50
            Me.columnISINCode.AllowDBNull = false
            Me.columnISINCode.MaxLength = 50
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 70
            Me.columnqIssuerCode.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnIssuedSize.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnInactive.AllowDBNull = false
            Me.columnStockCycle.AllowDBNull = false
            Me.columnLowCostMV.AllowDBNull = false
            Me.columnListedFlag.AllowDBNull = false
            Me.columnIslamicFlag.AllowDBNull = false
            Me.columnBndSecqRank.AllowDBNull = false
            Me.columnRatingAgency.AllowDBNull = false
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSingleIssue.AllowDBNull = false
            Me.columnSingleIssue.MaxLength = 15
            Me.columnFrequency.AllowDBNull = false
            Me.columnCoupon.AllowDBNull = false
            Me.columnBndSecMaturityDate.AllowDBNull = false
            Me.columnExcelBasis.AllowDBNull = false
            Me.columnHolBasis.AllowDBNull = false
            Me.columnSpread.AllowDBNull = false
            Me.columnLCDAdj.AllowDBNull = false
            Me.columnNCDAdj.AllowDBNull = false
            Me.columnBndSecLCD.AllowDBNull = false
            Me.columnBndSecNCD.AllowDBNull = false
            Me.columnMaturityDate4NCD.AllowDBNull = false
            Me.columnqBondType.AllowDBNull = false
            Me.columnqBondType.MaxLength = 50
            Me.columnSpecialValuation.AllowDBNull = false
            Me.columnCreditScore.AllowDBNull = false
            Me.columnBndCustodian.AllowDBNull = false
            Me.columnBndCustodian.MaxLength = 20
            Me.columnSecuredFlag.AllowDBNull = false
            Me.columnForeignStock.AllowDBNull = false
            Me.columnCallableDate.AllowDBNull = false
            Me.columnBndTypeDesc.AllowDBNull = false
            Me.columnBndTypeDesc.MaxLength = 50
            Me.columnTerm.AllowDBNull = false
            Me.columnClass.AllowDBNull = false
            Me.columnPayCoupon.AllowDBNull = false
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvBoDORDAVIOPositionMstHstGetBNDHoldingRow() As pvBoDORDAVIOPositionMstHstGetBNDHoldingRow
            Return CType(Me.NewRow,pvBoDORDAVIOPositionMstHstGetBNDHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvBoDORDAVIOPositionMstHstGetBNDHoldingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvBoDORDAVIOPositionMstHstGetBNDHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChangedEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChanged(Me, New pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChangingEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChanging(Me, New pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetBNDHoldingRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetBNDHoldingRowDeleted(Me, New pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvBoDORDAVIOPositionMstHstGetBNDHoldingRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvBoDORDAVIOPositionMstHstGetBNDHoldingRowDeleting(Me, New pvBoDORDAVIOPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvBoDORDAVIOPositionMstHstGetBNDHoldingRow(ByVal row As pvBoDORDAVIOPositionMstHstGetBNDHoldingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
