Namespace RiskkSvc
Partial Public Class dsProBndFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RPTVBndConfirmationLetterDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RPTVBndConfirmationLetterRow)
        
        Private columnqBndTrnID As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnYield As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnFoCPCode As Global.System.Data.DataColumn
        
        Private columnBndBuyTrnID As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnCoupon As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnProceed As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnAccInt As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnParID As Global.System.Data.DataColumn
        
        Private columnqTranMethod As Global.System.Data.DataColumn
        
        Private columnLIFOID As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnCrossTrade As Global.System.Data.DataColumn
        
        Private columnGainLoss As Global.System.Data.DataColumn
        
        Private columnqOrderBreachID As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnFoKeyInDate As Global.System.Data.DataColumn
        
        Private columnFoKeyInBy As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPName As Global.System.Data.DataColumn
        
        Private columnqCPType As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnqSettleCode As Global.System.Data.DataColumn
        
        Private columnqFinancialInst As Global.System.Data.DataColumn
        
        Private columnCPBankName As Global.System.Data.DataColumn
        
        Private columnCPBankAcc As Global.System.Data.DataColumn
        
        Private columnCPBankAdd As Global.System.Data.DataColumn
        
        Private columnDealer As Global.System.Data.DataColumn
        
        Private columnCPContactPerson As Global.System.Data.DataColumn
        
        Private columnCPAddress As Global.System.Data.DataColumn
        
        Private columnqCity As Global.System.Data.DataColumn
        
        Private columnCPPostCode As Global.System.Data.DataColumn
        
        Private columnqState As Global.System.Data.DataColumn
        
        Private columnqCountry As Global.System.Data.DataColumn
        
        Private columnCPEmail As Global.System.Data.DataColumn
        
        Private columnCPWebsite As Global.System.Data.DataColumn
        
        Private columnCPTel As Global.System.Data.DataColumn
        
        Private columnCPFax As Global.System.Data.DataColumn
        
        Private columnBICCode As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnFundDesc As Global.System.Data.DataColumn
        
        Private columnPaymentEntityLoc As Global.System.Data.DataColumn
        
        Private columnPaymentEntityFor As Global.System.Data.DataColumn
        
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnADI As Global.System.Data.DataColumn
        
        Private columnFundCP As Global.System.Data.DataColumn
        
        Private columnADINo As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnExtBnkAcc As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSingleIssue As Global.System.Data.DataColumn
        
        Private columnSecCoupon As Global.System.Data.DataColumn
        
        Private columnSecFrequency As Global.System.Data.DataColumn
        
        Private columnSecMaturityDate As Global.System.Data.DataColumn
        
        Private columnExcelBasis As Global.System.Data.DataColumn
        
        Private columnCallableDate As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnRating As Global.System.Data.DataColumn
        
        Private columnSecuredFlag As Global.System.Data.DataColumn
        
        Private columnSecLCD As Global.System.Data.DataColumn
        
        Private columnSecNCD As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnCPDealerName As Global.System.Data.DataColumn
        
        Private columnIslamic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property SecLCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property SecNCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property CPDealerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPDealerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property IslamicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTVBndConfirmationLetterRow
            Get
                Return CType(Me.Rows(index),sp_RPTVBndConfirmationLetterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event sp_RPTVBndConfirmationLetterRowChanging As sp_RPTVBndConfirmationLetterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event sp_RPTVBndConfirmationLetterRowChanged As sp_RPTVBndConfirmationLetterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event sp_RPTVBndConfirmationLetterRowDeleting As sp_RPTVBndConfirmationLetterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event sp_RPTVBndConfirmationLetterRowDeleted As sp_RPTVBndConfirmationLetterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Sub Addsp_RPTVBndConfirmationLetterRow(ByVal row As sp_RPTVBndConfirmationLetterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Function Addsp_RPTVBndConfirmationLetterRow(ByVal qBndTrnID As String, ByVal SettleGroup As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal FaceValue As Decimal, ByVal Price As Double, ByVal Yield As Double, ByVal BookValue As Decimal, ByVal FoCPCode As String, ByVal BndBuyTrnID As String, ByVal Frequency As String, ByVal Coupon As Double, ByVal Cost As Decimal, ByVal Proceed As Decimal, ByVal SettCurrency As String, ByVal LCD As Date, ByVal NCD As Date, ByVal AccInt As Decimal, ByVal Uploaded As String, ByVal ErrDesc As String, ByVal ParID As String, ByVal qTranMethod As Short, ByVal LIFOID As String, ByVal ExchgRateSF As Double, ByVal CustodianCode As String, ByVal CustodianFee As Decimal, ByVal CrossTrade As Short, ByVal GainLoss As Decimal, ByVal qOrderBreachID As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal FoKeyInDate As Date, ByVal FoKeyInBy As String, ByVal qCPCode As String, ByVal CPName As String, ByVal qCPType As Short, ByVal Inactive As Short, ByVal qSettleCode As String, ByVal qFinancialInst As String, ByVal CPBankName As String, ByVal CPBankAcc As String, ByVal CPBankAdd As String, ByVal Dealer As String, ByVal CPContactPerson As String, ByVal CPAddress As String, ByVal qCity As String, ByVal CPPostCode As String, ByVal qState As String, ByVal qCountry As String, ByVal CPEmail As String, ByVal CPWebsite As String, ByVal CPTel As String, ByVal CPFax As String, ByVal BICCode As String, ByVal qRank As Double, ByVal FundName As String, ByVal FundDesc As String, ByVal PaymentEntityLoc As String, ByVal PaymentEntityFor As String, ByVal qManagerCode As String, ByVal ADI As String, ByVal FundCP As String, ByVal ADINo As String, ByVal UTFlag As Short, ByVal ExtBnkAcc As String, ByVal StockName As String, ByVal Description As String, ByVal SingleIssue As String, ByVal SecCoupon As Double, ByVal SecFrequency As Short, ByVal SecMaturityDate As Date, ByVal ExcelBasis As Short, ByVal CallableDate As Date, ByVal qIssuerCode As String, ByVal qAssetClass As String, ByVal Rating As String, ByVal SecuredFlag As Short, ByVal SecLCD As Date, ByVal SecNCD As Date, ByVal Remarks As String, ByVal CPDealerName As String, ByVal Islamic As Integer) As sp_RPTVBndConfirmationLetterRow
            Dim rowsp_RPTVBndConfirmationLetterRow As sp_RPTVBndConfirmationLetterRow = CType(Me.NewRow,sp_RPTVBndConfirmationLetterRow)
            Dim columnValuesArray() As Object = New Object() {qBndTrnID, SettleGroup, qTrnCode, qFundCode, qStockCode, TradeDate, ValueDate, PayDate, MaturityDate, FaceValue, Price, Yield, BookValue, FoCPCode, BndBuyTrnID, Frequency, Coupon, Cost, Proceed, SettCurrency, LCD, NCD, AccInt, Uploaded, ErrDesc, ParID, qTranMethod, LIFOID, ExchgRateSF, CustodianCode, CustodianFee, CrossTrade, GainLoss, qOrderBreachID, DealerKeyInDate, DealerKeyInBy, FoKeyInDate, FoKeyInBy, qCPCode, CPName, qCPType, Inactive, qSettleCode, qFinancialInst, CPBankName, CPBankAcc, CPBankAdd, Dealer, CPContactPerson, CPAddress, qCity, CPPostCode, qState, qCountry, CPEmail, CPWebsite, CPTel, CPFax, BICCode, qRank, FundName, FundDesc, PaymentEntityLoc, PaymentEntityFor, qManagerCode, ADI, FundCP, ADINo, UTFlag, ExtBnkAcc, StockName, Description, SingleIssue, SecCoupon, SecFrequency, SecMaturityDate, ExcelBasis, CallableDate, qIssuerCode, qAssetClass, Rating, SecuredFlag, SecLCD, SecNCD, Remarks, CPDealerName, Islamic}
            rowsp_RPTVBndConfirmationLetterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_RPTVBndConfirmationLetterRow)
            Return rowsp_RPTVBndConfirmationLetterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_RPTVBndConfirmationLetterDataTable = CType(MyBase.Clone,sp_RPTVBndConfirmationLetterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_RPTVBndConfirmationLetterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub InitVars()
            Me.columnqBndTrnID = MyBase.Columns("qBndTrnID")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnYield = MyBase.Columns("Yield")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnFoCPCode = MyBase.Columns("FoCPCode")
            Me.columnBndBuyTrnID = MyBase.Columns("BndBuyTrnID")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnCoupon = MyBase.Columns("Coupon")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnProceed = MyBase.Columns("Proceed")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnAccInt = MyBase.Columns("AccInt")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnParID = MyBase.Columns("ParID")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnLIFOID = MyBase.Columns("LIFOID")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnGainLoss = MyBase.Columns("GainLoss")
            Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnFoKeyInDate = MyBase.Columns("FoKeyInDate")
            Me.columnFoKeyInBy = MyBase.Columns("FoKeyInBy")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnqCPType = MyBase.Columns("qCPType")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqSettleCode = MyBase.Columns("qSettleCode")
            Me.columnqFinancialInst = MyBase.Columns("qFinancialInst")
            Me.columnCPBankName = MyBase.Columns("CPBankName")
            Me.columnCPBankAcc = MyBase.Columns("CPBankAcc")
            Me.columnCPBankAdd = MyBase.Columns("CPBankAdd")
            Me.columnDealer = MyBase.Columns("Dealer")
            Me.columnCPContactPerson = MyBase.Columns("CPContactPerson")
            Me.columnCPAddress = MyBase.Columns("CPAddress")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnCPPostCode = MyBase.Columns("CPPostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnCPEmail = MyBase.Columns("CPEmail")
            Me.columnCPWebsite = MyBase.Columns("CPWebsite")
            Me.columnCPTel = MyBase.Columns("CPTel")
            Me.columnCPFax = MyBase.Columns("CPFax")
            Me.columnBICCode = MyBase.Columns("BICCode")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnADI = MyBase.Columns("ADI")
            Me.columnFundCP = MyBase.Columns("FundCP")
            Me.columnADINo = MyBase.Columns("ADINo")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSingleIssue = MyBase.Columns("SingleIssue")
            Me.columnSecCoupon = MyBase.Columns("SecCoupon")
            Me.columnSecFrequency = MyBase.Columns("SecFrequency")
            Me.columnSecMaturityDate = MyBase.Columns("SecMaturityDate")
            Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
            Me.columnCallableDate = MyBase.Columns("CallableDate")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
            Me.columnSecLCD = MyBase.Columns("SecLCD")
            Me.columnSecNCD = MyBase.Columns("SecNCD")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnCPDealerName = MyBase.Columns("CPDealerName")
            Me.columnIslamic = MyBase.Columns("Islamic")
        End Sub
        
    End Class
    
End Class
End Namespace
