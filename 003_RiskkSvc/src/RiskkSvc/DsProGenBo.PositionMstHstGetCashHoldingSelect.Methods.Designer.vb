Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRowDeleting As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRowDeleted As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow(ByVal row As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Expr1 As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal Expr2 As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal Expr3 As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal Expr4 As Date, ByVal Expr5 As String, ByVal Expr6 As String, ByVal qCPCode As String, ByVal qCshType As String, ByVal ForeignBnk As Short, ByVal Basis As Integer, ByVal CshMstAccruedValuation As Integer) As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow
            Dim rowpvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow = CType(Me.NewRow,pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Expr2, IssuedSize, qIssuerCode, qKLSESector, Expr3, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Expr4, Expr5, Expr6, qCPCode, qCshType, ForeignBnk, Basis, CshMstAccruedValuation}
            rowpvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow)
            Return rowpvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow
            Get
                Return CType(Me.Rows(index),pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable = CType(MyBase.Clone,pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable()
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
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columnExpr5 = MyBase.Columns("Expr5")
            Me.columnExpr6 = MyBase.Columns("Expr6")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqCshType = MyBase.Columns("qCshType")
            Me.columnForeignBnk = MyBase.Columns("ForeignBnk")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
        End Sub
        
    End Class
    
End Class
End Namespace
