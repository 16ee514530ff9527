Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRowChanged As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRowDeleting As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRowDeleted As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow(ByVal row As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow( _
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
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal BndCalc_c As Double,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal ExPreAcq As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal qAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal StockCurrency As String) As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow
            Dim rowpBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow = CType(Me.NewRow,pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, KeyInDate, KeyInBy, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, qAssetClass, StockName, StockCurrency}
            rowpBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow)
            Return rowpBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable = CType(MyBase.Clone,pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnBoard = MyBase.Columns("Board")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
            Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnfRefPrice = MyBase.Columns("fRefPrice")
            Me.columniDelta = MyBase.Columns("iDelta")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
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
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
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
            Me.columnDRAccruedInt.AllowDBNull = false
            Me.columnDRAccruedInt.MaxLength = 20
            Me.columnCRAccruedInt.AllowDBNull = false
            Me.columnCRAccruedInt.MaxLength = 20
            Me.columnDRAmortAccre.AllowDBNull = false
            Me.columnDRAmortAccre.MaxLength = 20
            Me.columnCRAmortAccre.AllowDBNull = false
            Me.columnCRAmortAccre.MaxLength = 20
            Me.columnDiminution.AllowDBNull = false
            Me.columnDRDiminution.AllowDBNull = false
            Me.columnDRDiminution.MaxLength = 20
            Me.columnCRDiminution.AllowDBNull = false
            Me.columnCRDiminution.MaxLength = 20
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
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnvaHedgeTagKey.AllowDBNull = false
            Me.columnvaHedgeTagKey.MaxLength = 30
            Me.columniMultiEvtFlag.AllowDBNull = false
            Me.columnfPriceMultiple.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            Me.columniDelta.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnStockName.MaxLength = 50
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            attribute2.FixedValue = "pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable"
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
