' Defines a strongly typed DataTable for position history rows. InitClass builds a fixed schema of
' 73 columns, caches each DataColumn in a field and then sets the null and length limits on them.
' Clone and CreateInstance let the base DataTable copy the schema into a new instance of this
' type. InitVars then re-reads the cached fields by name so they match the copy's own collection.
' Row creation flows through NewRow into NewRowFromBuilder, so every row is the typed row class.
' The four row-event overrides let the base class notify its untyped handlers first, then raise a
' matching typed event that wraps the same row and action.
Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoDORDAVIOPositionMstHstSelectBndSPMatRow)
        
        ''' <summary>
        ''' Produces a copy with the same columns and constraints but no rows, which is standard
        ''' DataTable.Clone behaviour. The base implementation obtains the new instance through
        ''' CreateInstance and copies the schema into it. This method then rebinds the copy's typed
        ''' column fields before returning it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast cannot fail, because the base Clone builds its result through
            ' CreateInstance, which always returns this table type.
            Dim cln As pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable = CType(MyBase.Clone,pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable)
            ' This must run before the clone is handed out. The typed column fields are
            ' per-instance, and the copy's DataColumn objects are distinct from this table's.
            ' Without the call, the clone's accessor fields would not reflect the columns it
            ' actually owns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs an empty instance of the concrete type,
        ''' as Clone does. Returning the typed class keeps the copy typed, so later casts to this
        ''' table type still succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every cached column field by name from the current Columns collection. It does
        ''' not create columns, so it only gives useful results after the schema exists, for example
        ''' right after a clone has copied InitClass's columns. The string indexer of
        ''' DataColumnCollection returns Nothing for a name it cannot find. Renaming a column in
        ''' InitClass without changing the matching string here therefore leaves that field Nothing,
        ''' and the typed accessors that use it fail at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' These lookups are by name, so the order of these lines does not matter. Each string
            ' must still match the name given in InitClass exactly.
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
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            ' Expr1 is looked up like any other column, and its name must stay identical to the
            ' one used in InitClass.
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnCouponNo = MyBase.Columns("CouponNo")
            Me.columnCouponDate = MyBase.Columns("CouponDate")
            Me.columnCouponRate = MyBase.Columns("CouponRate")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch in two passes. The first pass creates and adds all 73
        ''' columns. The second pass applies AllowDBNull and MaxLength to them. Columns.Add assigns
        ''' ordinals in call order, so qMasterFlag becomes ordinal 0, HistoryDate ordinal 1, and
        ''' FaceValue ordinal 72. Code that reads rows by position depends on this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The arguments are name, data type, expression and mapping. A Nothing expression
            ' makes the column a stored value rather than a computed one. MappingType.Element
            ' makes the value serialize as a child XML element when the DataSet is written as XML.
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Adding a second column with the same name to this collection throws
            ' DuplicateNameException. Each name in this method must therefore appear once only.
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
            ' The monetary amounts from here on use Decimal, which keeps exact base-10 values when
            ' they are added or subtracted.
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
            ' ExchgRate is Double while the amount columns are Decimal. In Visual Basic,
            ' multiplying a Decimal by a Double yields a Double. A product such as CostFC times
            ' ExchgRate must be converted with CDec before it is stored back into a Decimal
            ' column.
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            ' DRGainsStock and CRGainsStock are String columns, not amounts. Their 20-character
            ' limit is set further down in this method.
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
            ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, so their
            ' values are binary floating point. Comparing them for exact equality with Decimal
            ' values can give unexpected results.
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
            ' qIntSector is a 16-bit Short, so it holds values from -32768 to 32767. A value such
            ' as 40000 cannot be converted and is rejected when it is stored in the row.
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            ' CloseCycle and qMasterFlag are 32-bit Integer columns. qIntSector and iDelta, by
            ' contrast, use the narrower Short type.
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            ' LCD and NCD are Date columns. Like every other column here, they are later marked as
            ' not accepting DBNull.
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
            ' iDelta is also a Short, so it has the same -32768 to 32767 range as qIntSector.
            Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDelta)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnCouponNo = New Global.System.Data.DataColumn("CouponNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponNo)
            Me.columnCouponDate = New Global.System.Data.DataColumn("CouponDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponDate)
            Me.columnCouponRate = New Global.System.Data.DataColumn("CouponRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponRate)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            ' From here to the end, every one of the 73 columns gets AllowDBNull set to false. A
            ' new row starts with DBNull in every column, because no default values are set. Each
            ' column must therefore be assigned before the row is added, or Rows.Add throws
            ' NoNullAllowedException. Filling the table from a query that returns NULL in any of
            ' these columns fails in the same way.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            ' MaxLength only applies to String columns. Storing a 27-character qMasterID throws
            ' ArgumentException, while 26 characters or fewer is accepted.
            Me.columnqMasterID.MaxLength = 26
            Me.columnqProductType.AllowDBNull = false
            ' qProductType accepts at most 3 characters, so a value such as "ABCD" is rejected
            ' when it is assigned.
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
            ' Status is limited to a single character, so only one-character strings or an empty
            ' string fit.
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
            ' The paired DR and CR text columns all share a 20-character limit. These are
            ' DRGainsStock, CRGainsStock, DRGainsExchg, CRGainsExchg, DRAccruedInt, CRAccruedInt,
            ' DRAmortAccre, CRAmortAccre, DRDiminution and CRDiminution.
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
            ' Board allows at most two characters.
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
            ' vaHedgeTagKey may be up to 30 characters long, but like the other columns it cannot
            ' be DBNull.
            Me.columnvaHedgeTagKey.MaxLength = 30
            Me.columniMultiEvtFlag.AllowDBNull = false
            Me.columnfPriceMultiple.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            Me.columniDelta.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnExpr1.AllowDBNull = false
            Me.columnExpr1.MaxLength = 50
            Me.columnCouponNo.AllowDBNull = false
            Me.columnCouponDate.AllowDBNull = false
            Me.columnCouponRate.AllowDBNull = false
            ' After this line, no column in the table accepts DBNull. The Decimal, Double, Date,
            ' Integer and Short columns have no length limit, only the non-null rule.
            Me.columnFaceValue.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that already has this table's schema. The row is not in
        ''' Rows until it is added, and all its values are DBNull at this point. Because every
        ''' column rejects DBNull, callers must fill all 73 columns before adding the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoDORDAVIOPositionMstHstSelectBndSPMatRow() As pBoDORDAVIOPositionMstHstSelectBndSPMatRow
            ' NewRow hands back whatever NewRowFromBuilder created, which is always the typed row
            ' class, so this cast succeeds.
            Return CType(Me.NewRow,pBoDORDAVIOPositionMstHstSelectBndSPMatRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, including rows built by NewRow
        ''' and rows created while loading data. That is why every row in this table can be cast to
        ''' the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoDORDAVIOPositionMstHstSelectBndSPMatRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable. The base class uses it when it builds
        ''' row arrays, such as the array returned by Select, so those arrays can be cast to arrays
        ''' of the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoDORDAVIOPositionMstHstSelectBndSPMatRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers attached to the untyped RowChanged event see the
        ''' change before typed handlers do. The backing event field is Nothing while no handler is
        ''' attached. Checking it first skips creating the wrapper event object when no one is
        ''' listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectBndSPMatRowChangedEvent) Is Nothing) Then
                ' The cast always succeeds because every row comes from NewRowFromBuilder.
                ' e.Action is passed through unchanged, for example Add, Change or Commit, so
                ' typed handlers can tell why the event fired.
                RaiseEvent pBoDORDAVIOPositionMstHstSelectBndSPMatRowChanged(Me, New pBoDORDAVIOPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectBndSPMatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception thrown by a typed handler propagates
        ''' out of the edit or add that triggered it, after the base RowChanging handlers have
        ''' already run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectBndSPMatRowChangingEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectBndSPMatRowChanging(Me, New pBoDORDAVIOPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectBndSPMatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires, the row is already in the Deleted state. Reading its current
        ''' values throws DeletedRowInaccessibleException, so handlers must read them with
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectBndSPMatRowDeletedEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectBndSPMatRowDeleted(Me, New pBoDORDAVIOPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectBndSPMatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row still holds its current values, so handlers can read its columns
        ''' normally here, unlike in OnRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectBndSPMatRowDeletingEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectBndSPMatRowDeleting(Me, New pBoDORDAVIOPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectBndSPMatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once, rather than marking it Deleted as
        ''' DataRow.Delete would. A later adapter update therefore sends no delete for it. Passing
        ''' Nothing, or a row that belongs to another table, makes the collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepBoDORDAVIOPositionMstHstSelectBndSPMatRow(ByVal row As pBoDORDAVIOPositionMstHstSelectBndSPMatRow)
            ' Removing through the collection still raises the deleting and deleted events above,
            ' so typed handlers see this removal as well.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
