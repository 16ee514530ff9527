Namespace RiskkSvc
Partial Public Class DsProDevFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoLnkPositionTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoLnkPositionTrnHstRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnHstRowDeleted As FoLnkPositionTrnHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoLnkPositionTrnHstRow(ByVal row As FoLnkPositionTrnHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoLnkPositionTrnHstRow( _
                    ByVal HistoryDate As Date,  _
                    ByVal qLnkTrnID As String,  _
                    ByVal qLnkOrderID As String,  _
                    ByVal qInstructionID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qDerType As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qCurrencyPair As String,  _
                    ByVal BaseCurrency As String,  _
                    ByVal AltCurrency As String,  _
                    ByVal SettCurrency As String,  _
                    ByVal qCPCode As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal ExpiryDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qBankAccNo As String,  _
                    ByVal qRepresentativeID As String,  _
                    ByVal OrderPrincipalAmt As Decimal,  _
                    ByVal PrincipalAmt As Decimal,  _
                    ByVal AltCurUFV As Decimal,  _
                    ByVal SpotPrice As Double,  _
                    ByVal StrikePrice As Double,  _
                    ByVal LNPrice As Double,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal Tenor As Integer,  _
                    ByVal OrderYield As Double,  _
                    ByVal OrderWSYield As Double,  _
                    ByVal Yield As Double,  _
                    ByVal WSYield As Double,  _
                    ByVal CurrentMktYield As Double,  _
                    ByVal SettleAmount As Decimal,  _
                    ByVal WSSettleValue As Decimal,  _
                    ByVal WSProfit As Decimal,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal ExcelBasis As Integer,  _
                    ByVal UnderlyingAsset As String,  _
                    ByVal ValCode As String,  _
                    ByVal Remarks As String,  _
                    ByVal EmailStatus As String,  _
                    ByVal Uploaded As String,  _
                    ByVal ErrDesc As String,  _
                    ByVal TreasuryDealer As String,  _
                    ByVal OrderKeyInDate As Date,  _
                    ByVal OrderKeyInBy As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As FoLnkPositionTrnHstRow
            Dim rowFoLnkPositionTrnHstRow As FoLnkPositionTrnHstRow = CType(Me.NewRow,FoLnkPositionTrnHstRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qLnkTrnID, qLnkOrderID, qInstructionID, qFundCode, qStockCode, qDerType, qTrnCode, qCurrencyPair, BaseCurrency, AltCurrency, SettCurrency, qCPCode, TradeDate, ValueDate, PayDate, ExpiryDate, MaturityDate, qBankAccNo, qRepresentativeID, OrderPrincipalAmt, PrincipalAmt, AltCurUFV, SpotPrice, StrikePrice, LNPrice, fPriceMultiple, Tenor, OrderYield, OrderWSYield, Yield, WSYield, CurrentMktYield, SettleAmount, WSSettleValue, WSProfit, ExchgRateSF, ExcelBasis, UnderlyingAsset, ValCode, Remarks, EmailStatus, Uploaded, ErrDesc, TreasuryDealer, OrderKeyInDate, OrderKeyInBy, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
            rowFoLnkPositionTrnHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoLnkPositionTrnHstRow)
            Return rowFoLnkPositionTrnHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByHistoryDateqLnkTrnIDqLnkOrderID(ByVal HistoryDate As Date, ByVal qLnkTrnID As String, ByVal qLnkOrderID As String) As FoLnkPositionTrnHstRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qLnkTrnID, qLnkOrderID}),FoLnkPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoLnkPositionTrnHstDataTable = CType(MyBase.Clone,FoLnkPositionTrnHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoLnkPositionTrnHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqLnkTrnID = MyBase.Columns("qLnkTrnID")
            Me.columnqLnkOrderID = MyBase.Columns("qLnkOrderID")
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            Me.columnBaseCurrency = MyBase.Columns("BaseCurrency")
            Me.columnAltCurrency = MyBase.Columns("AltCurrency")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
            Me.columnOrderPrincipalAmt = MyBase.Columns("OrderPrincipalAmt")
            Me.columnPrincipalAmt = MyBase.Columns("PrincipalAmt")
            Me.columnAltCurUFV = MyBase.Columns("AltCurUFV")
            Me.columnSpotPrice = MyBase.Columns("SpotPrice")
            Me.columnStrikePrice = MyBase.Columns("StrikePrice")
            Me.columnLNPrice = MyBase.Columns("LNPrice")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnTenor = MyBase.Columns("Tenor")
            Me.columnOrderYield = MyBase.Columns("OrderYield")
            Me.columnOrderWSYield = MyBase.Columns("OrderWSYield")
            Me.columnYield = MyBase.Columns("Yield")
            Me.columnWSYield = MyBase.Columns("WSYield")
            Me.columnCurrentMktYield = MyBase.Columns("CurrentMktYield")
            Me.columnSettleAmount = MyBase.Columns("SettleAmount")
            Me.columnWSSettleValue = MyBase.Columns("WSSettleValue")
            Me.columnWSProfit = MyBase.Columns("WSProfit")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
            Me.columnUnderlyingAsset = MyBase.Columns("UnderlyingAsset")
            Me.columnValCode = MyBase.Columns("ValCode")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnEmailStatus = MyBase.Columns("EmailStatus")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnTreasuryDealer = MyBase.Columns("TreasuryDealer")
            Me.columnOrderKeyInDate = MyBase.Columns("OrderKeyInDate")
            Me.columnOrderKeyInBy = MyBase.Columns("OrderKeyInBy")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqLnkTrnID = New Global.System.Data.DataColumn("qLnkTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLnkTrnID)
            Me.columnqLnkOrderID = New Global.System.Data.DataColumn("qLnkOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLnkOrderID)
            Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqDerType = New Global.System.Data.DataColumn("qDerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerType)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            Me.columnBaseCurrency = New Global.System.Data.DataColumn("BaseCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCurrency)
            Me.columnAltCurrency = New Global.System.Data.DataColumn("AltCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltCurrency)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnqRepresentativeID = New Global.System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnOrderPrincipalAmt = New Global.System.Data.DataColumn("OrderPrincipalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderPrincipalAmt)
            Me.columnPrincipalAmt = New Global.System.Data.DataColumn("PrincipalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalAmt)
            Me.columnAltCurUFV = New Global.System.Data.DataColumn("AltCurUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltCurUFV)
            Me.columnSpotPrice = New Global.System.Data.DataColumn("SpotPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpotPrice)
            Me.columnStrikePrice = New Global.System.Data.DataColumn("StrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrikePrice)
            Me.columnLNPrice = New Global.System.Data.DataColumn("LNPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNPrice)
            Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnOrderYield = New Global.System.Data.DataColumn("OrderYield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderYield)
            Me.columnOrderWSYield = New Global.System.Data.DataColumn("OrderWSYield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderWSYield)
            Me.columnYield = New Global.System.Data.DataColumn("Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield)
            Me.columnWSYield = New Global.System.Data.DataColumn("WSYield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYield)
            Me.columnCurrentMktYield = New Global.System.Data.DataColumn("CurrentMktYield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentMktYield)
            Me.columnSettleAmount = New Global.System.Data.DataColumn("SettleAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleAmount)
            Me.columnWSSettleValue = New Global.System.Data.DataColumn("WSSettleValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSSettleValue)
            Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSProfit)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnExcelBasis = New Global.System.Data.DataColumn("ExcelBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelBasis)
            Me.columnUnderlyingAsset = New Global.System.Data.DataColumn("UnderlyingAsset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnderlyingAsset)
            Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnEmailStatus = New Global.System.Data.DataColumn("EmailStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailStatus)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnTreasuryDealer = New Global.System.Data.DataColumn("TreasuryDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreasuryDealer)
            Me.columnOrderKeyInDate = New Global.System.Data.DataColumn("OrderKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderKeyInDate)
            Me.columnOrderKeyInBy = New Global.System.Data.DataColumn("OrderKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderKeyInBy)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqLnkTrnID, Me.columnqLnkOrderID}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqLnkTrnID.AllowDBNull = false
            Me.columnqLnkTrnID.MaxLength = 19
            Me.columnqLnkOrderID.AllowDBNull = false
            Me.columnqLnkOrderID.MaxLength = 19
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqDerType.AllowDBNull = false
            Me.columnqDerType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqCurrencyPair.AllowDBNull = false
            Me.columnqCurrencyPair.MaxLength = 7
            Me.columnBaseCurrency.AllowDBNull = false
            Me.columnBaseCurrency.MaxLength = 3
            Me.columnAltCurrency.AllowDBNull = false
            Me.columnAltCurrency.MaxLength = 3
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnExpiryDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnOrderPrincipalAmt.AllowDBNull = false
            Me.columnPrincipalAmt.AllowDBNull = false
            Me.columnAltCurUFV.AllowDBNull = false
            Me.columnSpotPrice.AllowDBNull = false
            Me.columnStrikePrice.AllowDBNull = false
            Me.columnLNPrice.AllowDBNull = false
            Me.columnfPriceMultiple.AllowDBNull = false
            Me.columnTenor.AllowDBNull = false
            Me.columnOrderYield.AllowDBNull = false
            Me.columnOrderWSYield.AllowDBNull = false
            Me.columnYield.AllowDBNull = false
            Me.columnWSYield.AllowDBNull = false
            Me.columnCurrentMktYield.AllowDBNull = false
            Me.columnSettleAmount.AllowDBNull = false
            Me.columnWSSettleValue.AllowDBNull = false
            Me.columnWSProfit.AllowDBNull = false
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnExcelBasis.AllowDBNull = false
            Me.columnUnderlyingAsset.AllowDBNull = false
            Me.columnUnderlyingAsset.MaxLength = 50
            Me.columnValCode.AllowDBNull = false
            Me.columnValCode.MaxLength = 50
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnEmailStatus.AllowDBNull = false
            Me.columnEmailStatus.MaxLength = 150
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnTreasuryDealer.AllowDBNull = false
            Me.columnTreasuryDealer.MaxLength = 50
            Me.columnOrderKeyInDate.AllowDBNull = false
            Me.columnOrderKeyInBy.AllowDBNull = false
            Me.columnOrderKeyInBy.MaxLength = 20
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoLnkPositionTrnHstRow() As FoLnkPositionTrnHstRow
            Return CType(Me.NewRow,FoLnkPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoLnkPositionTrnHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoLnkPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoLnkPositionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoLnkPositionTrnHstRowChanged(Me, New FoLnkPositionTrnHstRowChangeEvent(CType(e.Row,FoLnkPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoLnkPositionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoLnkPositionTrnHstRowChanging(Me, New FoLnkPositionTrnHstRowChangeEvent(CType(e.Row,FoLnkPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoLnkPositionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoLnkPositionTrnHstRowDeleted(Me, New FoLnkPositionTrnHstRowChangeEvent(CType(e.Row,FoLnkPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoLnkPositionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoLnkPositionTrnHstRowDeleting(Me, New FoLnkPositionTrnHstRowChangeEvent(CType(e.Row,FoLnkPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoLnkPositionTrnHstRow(ByVal row As FoLnkPositionTrnHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "FoLnkPositionTrnHstDataTable"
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
