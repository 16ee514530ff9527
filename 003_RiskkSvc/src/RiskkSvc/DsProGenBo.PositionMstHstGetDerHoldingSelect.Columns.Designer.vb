Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow)
        
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnMarketValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnDevCostFC As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnBookValue1Int As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnRefMarketValueFC As Global.System.Data.DataColumn
        
        Private columnLastMarketValue As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
        
        Private columnDRGainsStock As Global.System.Data.DataColumn
        
        Private columnCRGainsStock As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnDRGainsExchg As Global.System.Data.DataColumn
        
        Private columnCRGainsExchg As Global.System.Data.DataColumn
        
        Private columnTIncome As Global.System.Data.DataColumn
        
        Private columnTRealisedGain As Global.System.Data.DataColumn
        
        Private columnTRealisedGainFX As Global.System.Data.DataColumn
        
        Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
        
        Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnValGains As Global.System.Data.DataColumn
        
        Private columnCheckValReturn As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnValueYTM As Global.System.Data.DataColumn
        
        Private columnAccruedInterest As Global.System.Data.DataColumn
        
        Private columnDRAccruedInt As Global.System.Data.DataColumn
        
        Private columnCRAccruedInt As Global.System.Data.DataColumn
        
        Private columnAmortAccreation As Global.System.Data.DataColumn
        
        Private columnDRAmortAccre As Global.System.Data.DataColumn
        
        Private columnCRAmortAccre As Global.System.Data.DataColumn
        
        Private columnDiminution As Global.System.Data.DataColumn
        
        Private columnDRDiminution As Global.System.Data.DataColumn
        
        Private columnCRDiminution As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnBndCalc_c As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
        Private columnExPreAcq As Global.System.Data.DataColumn
        
        Private columnExPreAcqSC As Global.System.Data.DataColumn
        
        Private columnPreAcqSC As Global.System.Data.DataColumn
        
        Private columnTestValue As Global.System.Data.DataColumn
        
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        Private columniMultiEvtFlag As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columnfRefPrice As Global.System.Data.DataColumn
        
        Private columniDelta As Global.System.Data.DataColumn
        
        Private columnValFlag As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnMaturityProfit As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnqStockCode1 As Global.System.Data.DataColumn
        
        Private columnqEqtLink As Global.System.Data.DataColumn
        
        Private columnqBndLink As Global.System.Data.DataColumn
        
        Private columnqCshLink As Global.System.Data.DataColumn
        
        Private columnqDerLink As Global.System.Data.DataColumn
        
        Private columnISINCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnComplianceAssetClass As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnqProductType1 As Global.System.Data.DataColumn
        
        Private columnIssuedSize As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqKLSESector As Global.System.Data.DataColumn
        
        Private columnqIntSector1 As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnLowCostMV As Global.System.Data.DataColumn
        
        Private columnListedFlag As Global.System.Data.DataColumn
        
        Private columnIslamicFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate1 As Global.System.Data.DataColumn
        
        Private columnKeyInBy1 As Global.System.Data.DataColumn
        
        Private columnRebatableFlag As Global.System.Data.DataColumn
        
        Private columnRebateFeeRate As Global.System.Data.DataColumn
        
        Private columnIDSource As Global.System.Data.DataColumn
        
        Private columnqDerLink1 As Global.System.Data.DataColumn
        
        Private columnqStockCode2 As Global.System.Data.DataColumn
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        Private columnMaturityDate1 As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple1 As Global.System.Data.DataColumn
        
        Private columniContractMultiple As Global.System.Data.DataColumn
        
        Private columnmnSpotMthDep As Global.System.Data.DataColumn
        
        Private columnmnBackMthDep As Global.System.Data.DataColumn
        
        Private columnmnSpreadDep As Global.System.Data.DataColumn
        
        Private columnmnClearingFee As Global.System.Data.DataColumn
        
        Private columniMaxContractLimit As Global.System.Data.DataColumn
        
        Private columnvaOptType_PutCall As Global.System.Data.DataColumn
        
        Private columnvaOptType_AE As Global.System.Data.DataColumn
        
        Private columnfStrikePrice As Global.System.Data.DataColumn
        
        Private columnvaLinkedAsset As Global.System.Data.DataColumn
        
        Private columnfIntRate As Global.System.Data.DataColumn
        
        Private columndtLCD As Global.System.Data.DataColumn
        
        Private columndtNCD As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnvaFloatIndex As Global.System.Data.DataColumn
        
        Private columniFrecuency As Global.System.Data.DataColumn
        
        Private columnBasis As Global.System.Data.DataColumn
        
        Private columnqFloatCurrency As Global.System.Data.DataColumn
        
        Private columniCalcMethod As Global.System.Data.DataColumn
        
        Private columnqCurrencyPair As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowChanging As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowChanged As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowDeleting As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowDeleted As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow(ByVal row As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow( _
                    ByVal qMasterFlag As Integer,  _
                    ByVal HistoryDate As Date,  _
                    ByVal qMasterID As String,  _
                    ByVal qProductType As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal ParcelID As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal DevCostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal RefMarketValueFC As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UnrealisedGainsStock As Decimal,  _
                    ByVal DRGainsStock As String,  _
                    ByVal CRGainsStock As String,  _
                    ByVal UnrealisedGainsExchg As Decimal,  _
                    ByVal DRGainsExchg As String,  _
                    ByVal CRGainsExchg As String,  _
                    ByVal TIncome As Decimal,  _
                    ByVal TRealisedGain As Decimal,  _
                    ByVal TRealisedGainFX As Decimal,  _
                    ByVal TUnrealisedGainsStock As Decimal,  _
                    ByVal TUnrealisedGainsExchg As Decimal,  _
                    ByVal ValGains As Decimal,  _
                    ByVal CheckValReturn As Double,  _
                    ByVal Ratio As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal ValueYTM As Double,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal DRAccruedInt As String,  _
                    ByVal CRAccruedInt As String,  _
                    ByVal AmortAccreation As Decimal,  _
                    ByVal DRAmortAccre As String,  _
                    ByVal CRAmortAccre As String,  _
                    ByVal Diminution As Decimal,  _
                    ByVal DRDiminution As String,  _
                    ByVal CRDiminution As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal BndCalc_c As Double,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal ExPreAcq As Decimal,  _
                    ByVal ExPreAcqSC As Decimal,  _
                    ByVal PreAcqSC As Decimal,  _
                    ByVal TestValue As Decimal,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal ValFlag As Integer,  _
                    ByVal Duration As Double,  _
                    ByVal MaturityProfit As Decimal,  _
                    ByVal qInvType As String,  _
                    ByVal BCC As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal qStockCode1 As String,  _
                    ByVal qEqtLink As String,  _
                    ByVal qBndLink As String,  _
                    ByVal qCshLink As String,  _
                    ByVal qDerLink As String,  _
                    ByVal ISINCode As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal ComplianceAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal qProductType1 As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal qIntSector1 As Short,  _
                    ByVal qAssetAccType As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Inactive As Short,  _
                    ByVal StockCycle As Integer,  _
                    ByVal LowCostMV As Integer,  _
                    ByVal ListedFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal KeyInDate1 As Date,  _
                    ByVal KeyInBy1 As String,  _
                    ByVal RebatableFlag As Boolean,  _
                    ByVal RebateFeeRate As Decimal,  _
                    ByVal IDSource As Integer,  _
                    ByVal qDerLink1 As String,  _
                    ByVal qStockCode2 As String,  _
                    ByVal qDerType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal Exchange As String,  _
                    ByVal MaturityDate1 As Date,  _
                    ByVal fPriceMultiple1 As Double,  _
                    ByVal iContractMultiple As Integer,  _
                    ByVal mnSpotMthDep As Decimal,  _
                    ByVal mnBackMthDep As Decimal,  _
                    ByVal mnSpreadDep As Decimal,  _
                    ByVal mnClearingFee As Decimal,  _
                    ByVal iMaxContractLimit As Integer,  _
                    ByVal vaOptType_PutCall As String,  _
                    ByVal vaOptType_AE As String,  _
                    ByVal fStrikePrice As Double,  _
                    ByVal vaLinkedAsset As String,  _
                    ByVal fIntRate As Double,  _
                    ByVal dtLCD As Date,  _
                    ByVal dtNCD As Date,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal vaFloatIndex As String,  _
                    ByVal iFrecuency As Integer,  _
                    ByVal Basis As Integer,  _
                    ByVal qFloatCurrency As String,  _
                    ByVal iCalcMethod As Short,  _
                    ByVal qCurrencyPair As String) As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow
            Dim rowpvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow = CType(Me.NewRow,pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qDerLink1, qStockCode2, qDerType, qCPCode, Exchange, MaturityDate1, fPriceMultiple1, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, vaFloatIndex, iFrecuency, Basis, qFloatCurrency, iCalcMethod, qCurrencyPair}
            rowpvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow)
            Return rowpvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable = CType(MyBase.Clone,pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnDevCostFC = MyBase.Columns("DevCostFC")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
            Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
            Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
            Me.columnTIncome = MyBase.Columns("TIncome")
            Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
            Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
            Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
            Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
            Me.columnValGains = MyBase.Columns("ValGains")
            Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
            Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
            Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
            Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
            Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
            Me.columnDiminution = MyBase.Columns("Diminution")
            Me.columnDRDiminution = MyBase.Columns("DRDiminution")
            Me.columnCRDiminution = MyBase.Columns("CRDiminution")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnBoard = MyBase.Columns("Board")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
            Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
            Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
            Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
            Me.columnTestValue = MyBase.Columns("TestValue")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnfRefPrice = MyBase.Columns("fRefPrice")
            Me.columniDelta = MyBase.Columns("iDelta")
            Me.columnValFlag = MyBase.Columns("ValFlag")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnqStockCode1 = MyBase.Columns("qStockCode1")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqProductType1 = MyBase.Columns("qProductType1")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnqIntSector1 = MyBase.Columns("qIntSector1")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
            Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
            Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnIDSource = MyBase.Columns("IDSource")
            Me.columnqDerLink1 = MyBase.Columns("qDerLink1")
            Me.columnqStockCode2 = MyBase.Columns("qStockCode2")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnMaturityDate1 = MyBase.Columns("MaturityDate1")
            Me.columnfPriceMultiple1 = MyBase.Columns("fPriceMultiple1")
            Me.columniContractMultiple = MyBase.Columns("iContractMultiple")
            Me.columnmnSpotMthDep = MyBase.Columns("mnSpotMthDep")
            Me.columnmnBackMthDep = MyBase.Columns("mnBackMthDep")
            Me.columnmnSpreadDep = MyBase.Columns("mnSpreadDep")
            Me.columnmnClearingFee = MyBase.Columns("mnClearingFee")
            Me.columniMaxContractLimit = MyBase.Columns("iMaxContractLimit")
            Me.columnvaOptType_PutCall = MyBase.Columns("vaOptType_PutCall")
            Me.columnvaOptType_AE = MyBase.Columns("vaOptType_AE")
            Me.columnfStrikePrice = MyBase.Columns("fStrikePrice")
            Me.columnvaLinkedAsset = MyBase.Columns("vaLinkedAsset")
            Me.columnfIntRate = MyBase.Columns("fIntRate")
            Me.columndtLCD = MyBase.Columns("dtLCD")
            Me.columndtNCD = MyBase.Columns("dtNCD")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnvaFloatIndex = MyBase.Columns("vaFloatIndex")
            Me.columniFrecuency = MyBase.Columns("iFrecuency")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
            Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            
        End Sub
        
    End Class
    
End Class
End Namespace
