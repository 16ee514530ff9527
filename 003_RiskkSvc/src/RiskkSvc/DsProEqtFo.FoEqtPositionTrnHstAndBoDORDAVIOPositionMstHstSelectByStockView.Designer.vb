Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProEqtFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoEqtPositionTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrnHstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqOrderID = MyBase.Columns("qOrderID")
            Me.columnqStkTrnID = MyBase.Columns("qStkTrnID")
            Me.columnOrderGrpID = MyBase.Columns("OrderGrpID")
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnOrderQty = MyBase.Columns("OrderQty")
            Me.columnOrderMV = MyBase.Columns("OrderMV")
            Me.columnOrderCost = MyBase.Columns("OrderCost")
            Me.columnOrderPrice = MyBase.Columns("OrderPrice")
            Me.columnWSPrice = MyBase.Columns("WSPrice")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqIssuerGrpCode = MyBase.Columns("qIssuerGrpCode")
            Me.columnAlloQty = MyBase.Columns("AlloQty")
            Me.columnAlloMv = MyBase.Columns("AlloMv")
            Me.columnAlloCost = MyBase.Columns("AlloCost")
            Me.columnAlloPrice = MyBase.Columns("AlloPrice")
            Me.columnWSProfit = MyBase.Columns("WSProfit")
            Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnCDOrder = MyBase.Columns("CDOrder")
            Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
            Me.columnMarriedBroRate = MyBase.Columns("MarriedBroRate")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnVATF = MyBase.Columns("VATF")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnTransactionLevy = MyBase.Columns("TransactionLevy")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnOmgeoFlag = MyBase.Columns("OmgeoFlag")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnApprovedDate = MyBase.Columns("ApprovedDate")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
            Me.columnqAlloBreachID = MyBase.Columns("qAlloBreachID")
            Me.columnFXCurrency = MyBase.Columns("FXCurrency")
            Me.columnFXRate = MyBase.Columns("FXRate")
            Me.columnFXNetProceed = MyBase.Columns("FXNetProceed")
            Me.columnGTC = MyBase.Columns("GTC")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnVWAP = MyBase.Columns("VWAP")
            Me.columnOrderChannel = MyBase.Columns("OrderChannel")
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
            Me.columnqOrderID = New Global.System.Data.DataColumn("qOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOrderID)
            Me.columnqStkTrnID = New Global.System.Data.DataColumn("qStkTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStkTrnID)
            Me.columnOrderGrpID = New Global.System.Data.DataColumn("OrderGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderGrpID)
            Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnOrderQty = New Global.System.Data.DataColumn("OrderQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderQty)
            Me.columnOrderMV = New Global.System.Data.DataColumn("OrderMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderMV)
            Me.columnOrderCost = New Global.System.Data.DataColumn("OrderCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderCost)
            Me.columnOrderPrice = New Global.System.Data.DataColumn("OrderPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderPrice)
            Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqIssuerGrpCode = New Global.System.Data.DataColumn("qIssuerGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerGrpCode)
            Me.columnAlloQty = New Global.System.Data.DataColumn("AlloQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlloQty)
            Me.columnAlloMv = New Global.System.Data.DataColumn("AlloMv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlloMv)
            Me.columnAlloCost = New Global.System.Data.DataColumn("AlloCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlloCost)
            Me.columnAlloPrice = New Global.System.Data.DataColumn("AlloPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlloPrice)
            Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSProfit)
            Me.columnWSSettledValue = New Global.System.Data.DataColumn("WSSettledValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSSettledValue)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnCDOrder = New Global.System.Data.DataColumn("CDOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDOrder)
            Me.columnMarriedDeal = New Global.System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriedDeal)
            Me.columnMarriedBroRate = New Global.System.Data.DataColumn("MarriedBroRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriedBroRate)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnVATF = New Global.System.Data.DataColumn("VATF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATF)
            Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnTransactionLevy = New Global.System.Data.DataColumn("TransactionLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionLevy)
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnOmgeoFlag = New Global.System.Data.DataColumn("OmgeoFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmgeoFlag)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnApprovedDate = New Global.System.Data.DataColumn("ApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedDate)
            Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy)
            Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOrderBreachID)
            Me.columnqAlloBreachID = New Global.System.Data.DataColumn("qAlloBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAlloBreachID)
            Me.columnFXCurrency = New Global.System.Data.DataColumn("FXCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXCurrency)
            Me.columnFXRate = New Global.System.Data.DataColumn("FXRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXRate)
            Me.columnFXNetProceed = New Global.System.Data.DataColumn("FXNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXNetProceed)
            Me.columnGTC = New Global.System.Data.DataColumn("GTC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGTC)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnVWAP = New Global.System.Data.DataColumn("VWAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWAP)
            Me.columnOrderChannel = New Global.System.Data.DataColumn("OrderChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderChannel)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqStkTrnID, Me.columnOrderGrpID, Me.columnqFundCode}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqOrderID.AllowDBNull = false
            Me.columnqOrderID.MaxLength = 50
            Me.columnqStkTrnID.AllowDBNull = false
            Me.columnqStkTrnID.MaxLength = 19
            Me.columnOrderGrpID.AllowDBNull = false
            Me.columnOrderGrpID.MaxLength = 19
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnOrderQty.AllowDBNull = false
            Me.columnOrderMV.AllowDBNull = false
            Me.columnOrderCost.AllowDBNull = false
            Me.columnOrderPrice.AllowDBNull = false
            Me.columnWSPrice.AllowDBNull = false
            Me.columnqIssuerCode.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnqIssuerGrpCode.AllowDBNull = false
            Me.columnqIssuerGrpCode.MaxLength = 15
            Me.columnAlloQty.AllowDBNull = false
            Me.columnAlloMv.AllowDBNull = false
            Me.columnAlloCost.AllowDBNull = false
            Me.columnAlloPrice.AllowDBNull = false
            Me.columnWSProfit.AllowDBNull = false
            Me.columnWSSettledValue.AllowDBNull = false
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnqManagerCode.AllowDBNull = false
            Me.columnqManagerCode.MaxLength = 15
            Me.columnCrossTrade.AllowDBNull = false
            Me.columnCDOrder.AllowDBNull = false
            Me.columnMarriedDeal.AllowDBNull = false
            Me.columnMarriedDeal.MaxLength = 3
            Me.columnMarriedBroRate.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnBrokerageFee.AllowDBNull = false
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnVAT.AllowDBNull = false
            Me.columnVATF.AllowDBNull = false
            Me.columnSalesTax.AllowDBNull = false
            Me.columnTransactionLevy.AllowDBNull = false
            Me.columnGSTRevCharge.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 50
            Me.columnOmgeoFlag.AllowDBNull = false
            Me.columnOmgeoFlag.MaxLength = 2
            Me.columnInactive.AllowDBNull = false
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnApprovedDate.AllowDBNull = false
            Me.columnApprovedBy.AllowDBNull = false
            Me.columnApprovedBy.MaxLength = 20
            Me.columnqOrderBreachID.AllowDBNull = false
            Me.columnqOrderBreachID.MaxLength = 19
            Me.columnqAlloBreachID.AllowDBNull = false
            Me.columnqAlloBreachID.MaxLength = 19
            Me.columnFXCurrency.AllowDBNull = false
            Me.columnFXCurrency.MaxLength = 7
            Me.columnFXRate.AllowDBNull = false
            Me.columnFXNetProceed.AllowDBNull = false
            Me.columnGTC.AllowDBNull = false
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 2147483647
            Me.columnVWAP.AllowDBNull = false
            Me.columnVWAP.MaxLength = 2147483647
            Me.columnOrderChannel.AllowDBNull = false
            Me.columnOrderChannel.MaxLength = 25
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoEqtPositionTrnHstRow() As FoEqtPositionTrnHstRow
            Return CType(Me.NewRow,FoEqtPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoEqtPositionTrnHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoEqtPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoEqtPositionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoEqtPositionTrnHstRowChanged(Me, New FoEqtPositionTrnHstRowChangeEvent(CType(e.Row,FoEqtPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoEqtPositionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoEqtPositionTrnHstRowChanging(Me, New FoEqtPositionTrnHstRowChangeEvent(CType(e.Row,FoEqtPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoEqtPositionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoEqtPositionTrnHstRowDeleted(Me, New FoEqtPositionTrnHstRowChangeEvent(CType(e.Row,FoEqtPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoEqtPositionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoEqtPositionTrnHstRowDeleting(Me, New FoEqtPositionTrnHstRowChangeEvent(CType(e.Row,FoEqtPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoEqtPositionTrnHstRow(ByVal row As FoEqtPositionTrnHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtFo = New DsProEqtFo()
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
            attribute2.FixedValue = "FoEqtPositionTrnHstDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoDORDAVIOPositionMstHstSelectByStockViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPositionMstHstSelectByStockViewRow)
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnAvgCost As Global.System.Data.DataColumn
        
        Private columnAveragePriceSC As Global.System.Data.DataColumn
        
        Private columnUnGnL As Global.System.Data.DataColumn
        
        Private columnTTrade As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOPositionMstHstSelectByStockView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPositionMstHstSelectByStockViewRowChanging As BoDORDAVIOPositionMstHstSelectByStockViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPositionMstHstSelectByStockViewRowChanged As BoDORDAVIOPositionMstHstSelectByStockViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPositionMstHstSelectByStockViewRowDeleting As BoDORDAVIOPositionMstHstSelectByStockViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPositionMstHstSelectByStockViewRowDeleted As BoDORDAVIOPositionMstHstSelectByStockViewRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
