Namespace RiskkSvc
Partial Public Class DsProEqtFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoEqtPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrnRow)
        
        Private columnqOrderID As Global.System.Data.DataColumn
        
        Private columnqStkTrnID As Global.System.Data.DataColumn
        
        Private columnOrderGrpID As Global.System.Data.DataColumn
        
        Private columnqInstructionID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnOrderQty As Global.System.Data.DataColumn
        
        Private columnOrderMV As Global.System.Data.DataColumn
        
        Private columnOrderCost As Global.System.Data.DataColumn
        
        Private columnOrderPrice As Global.System.Data.DataColumn
        
        Private columnWSPrice As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqIssuerGrpCode As Global.System.Data.DataColumn
        
        Private columnAlloQty As Global.System.Data.DataColumn
        
        Private columnAlloMv As Global.System.Data.DataColumn
        
        Private columnAlloCost As Global.System.Data.DataColumn
        
        Private columnAlloPrice As Global.System.Data.DataColumn
        
        Private columnWSProfit As Global.System.Data.DataColumn
        
        Private columnWSSettledValue As Global.System.Data.DataColumn
        
        Private columnGrossProceed As Global.System.Data.DataColumn
        
        Private columnNetProceed As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnCrossTrade As Global.System.Data.DataColumn
        
        Private columnCDOrder As Global.System.Data.DataColumn
        
        Private columnGTC As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnMarriedDeal As Global.System.Data.DataColumn
        
        Private columnMarriedBroRate As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnClearingFee As Global.System.Data.DataColumn
        
        Private columnStampDuty As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnVATF As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnTransactionLevy As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnOmgeoFlag As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnVWAP As Global.System.Data.DataColumn
        
        Private columnOrderChannel As Global.System.Data.DataColumn
        
        Private columnqOrderBreachID As Global.System.Data.DataColumn
        
        Private columnqAlloBreachID As Global.System.Data.DataColumn
        
        Private columnFXCurrency As Global.System.Data.DataColumn
        
        Private columnFXRate As Global.System.Data.DataColumn
        
        Private columnFXNetProceed As Global.System.Data.DataColumn
        
        Private columnApprovedDate As Global.System.Data.DataColumn
        
        Private columnApprovedBy As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoEqtPositionTrnRowChanging As FoEqtPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoEqtPositionTrnRowChanged As FoEqtPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoEqtPositionTrnRowDeleting As FoEqtPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoEqtPositionTrnRowDeleted As FoEqtPositionTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoEqtPositionTrnRow(ByVal row As FoEqtPositionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoEqtPositionTrnRow(
                    ByVal qOrderID As String,
                    ByVal qStkTrnID As String,
                    ByVal OrderGrpID As String,
                    ByVal qInstructionID As String,
                    ByVal qTrnCode As String,
                    ByVal qManagerCode As String,
                    ByVal qFundCode As String,
                    ByVal qStockCode As String,
                    ByVal SettCurrency As String,
                    ByVal OrderQty As Decimal,
                    ByVal OrderMV As Decimal,
                    ByVal OrderCost As Decimal,
                    ByVal OrderPrice As Double,
                    ByVal WSPrice As Double,
                    ByVal qIssuerCode As String,
                    ByVal qIssuerGrpCode As String,
                    ByVal AlloQty As Decimal,
                    ByVal AlloMv As Decimal,
                    ByVal AlloCost As Decimal,
                    ByVal AlloPrice As Double,
                    ByVal WSProfit As Decimal,
                    ByVal WSSettledValue As Decimal,
                    ByVal GrossProceed As Decimal,
                    ByVal NetProceed As Decimal,
                    ByVal TradeDate As Date,
                    ByVal SettleDate As Date,
                    ByVal ValueDate As Date,
                    ByVal CrossTrade As Short,
                    ByVal CDOrder As Short,
                    ByVal GTC As Short,
                    ByVal CustodianCode As String,
                    ByVal qCPCode As String,
                    ByVal MarriedDeal As String,
                    ByVal MarriedBroRate As Double,
                    ByVal ExchgRateSF As Double,
                    ByVal BrokerageFee As Decimal,
                    ByVal ClearingFee As Decimal,
                    ByVal StampDuty As Decimal,
                    ByVal OtherFee As Decimal,
                    ByVal VAT As Decimal,
                    ByVal VATF As Decimal,
                    ByVal SalesTax As Decimal,
                    ByVal TransactionLevy As Decimal,
                    ByVal GSTRevCharge As Decimal,
                    ByVal Uploaded As String,
                    ByVal OmgeoFlag As String,
                    ByVal Inactive As Short,
                    ByVal ErrDesc As String,
                    ByVal Remark As String,
                    ByVal VWAP As String,
                    ByVal OrderChannel As String,
                    ByVal qOrderBreachID As String,
                    ByVal qAlloBreachID As String,
                    ByVal FXCurrency As String,
                    ByVal FXRate As Double,
                    ByVal FXNetProceed As Decimal,
                    ByVal ApprovedDate As Date,
                    ByVal ApprovedBy As String,
                    ByVal DealerKeyInDate As Date,
                    ByVal DealerKeyInBy As String,
                    ByVal KeyInDate As Date,
                    ByVal KeyInBy As String) As FoEqtPositionTrnRow
            Dim rowFoEqtPositionTrnRow As FoEqtPositionTrnRow = CType(Me.NewRow,FoEqtPositionTrnRow)
            Dim columnValuesArray() As Object = New Object() {qOrderID, qStkTrnID, OrderGrpID, qInstructionID, qTrnCode, qManagerCode, qFundCode, qStockCode, SettCurrency, OrderQty, OrderMV, OrderCost, OrderPrice, WSPrice, qIssuerCode, qIssuerGrpCode, AlloQty, AlloMv, AlloCost, AlloPrice, WSProfit, WSSettledValue, GrossProceed, NetProceed, TradeDate, SettleDate, ValueDate, CrossTrade, CDOrder, GTC, CustodianCode, qCPCode, MarriedDeal, MarriedBroRate, ExchgRateSF, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, Uploaded, OmgeoFlag, Inactive, ErrDesc, Remark, VWAP, OrderChannel, qOrderBreachID, qAlloBreachID, FXCurrency, FXRate, FXNetProceed, ApprovedDate, ApprovedBy, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
            rowFoEqtPositionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoEqtPositionTrnRow)
            Return rowFoEqtPositionTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqStkTrnIDOrderGrpIDqFundCode(ByVal qStkTrnID As String, ByVal OrderGrpID As String, ByVal qFundCode As String) As FoEqtPositionTrnRow
            Return CType(Me.Rows.Find(New Object() {qStkTrnID, OrderGrpID, qFundCode}),FoEqtPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionTrnRow
            Get
                Return CType(Me.Rows(index),FoEqtPositionTrnRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoEqtPositionTrnDataTable = CType(MyBase.Clone,FoEqtPositionTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoEqtPositionTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqOrderID = MyBase.Columns("qOrderID")
            Me.columnqStkTrnID = MyBase.Columns("qStkTrnID")
            Me.columnOrderGrpID = MyBase.Columns("OrderGrpID")
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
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
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnCDOrder = MyBase.Columns("CDOrder")
            Me.columnGTC = MyBase.Columns("GTC")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
            Me.columnMarriedBroRate = MyBase.Columns("MarriedBroRate")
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
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnOmgeoFlag = MyBase.Columns("OmgeoFlag")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnVWAP = MyBase.Columns("VWAP")
            Me.columnOrderChannel = MyBase.Columns("OrderChannel")
            Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
            Me.columnqAlloBreachID = MyBase.Columns("qAlloBreachID")
            Me.columnFXCurrency = MyBase.Columns("FXCurrency")
            Me.columnFXRate = MyBase.Columns("FXRate")
            Me.columnFXNetProceed = MyBase.Columns("FXNetProceed")
            Me.columnApprovedDate = MyBase.Columns("ApprovedDate")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
