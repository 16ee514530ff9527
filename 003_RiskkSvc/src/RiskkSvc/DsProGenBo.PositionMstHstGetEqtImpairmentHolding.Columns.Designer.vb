Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow)
        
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
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow
            Get
                Return CType(Me.Rows(index),pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowChanging As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowChanged As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowDeleting As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowDeleted As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow(ByVal row As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow( _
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
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal StockName As String,  _
                    ByVal StockCurrency As String) As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow
            Dim rowpvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow = CType(Me.NewRow,pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, StockName, StockCurrency}
            rowpvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow)
            Return rowpvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable = CType(MyBase.Clone,pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable()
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
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
        End Sub
        
    End Class
    
End Class
End Namespace
