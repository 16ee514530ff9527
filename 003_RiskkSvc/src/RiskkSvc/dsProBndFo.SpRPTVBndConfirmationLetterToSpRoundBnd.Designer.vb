Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsProBndFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_RPTVBndConfirmationLetterDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RPTVBndConfirmationLetterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqBndTrnID = New Global.System.Data.DataColumn("qBndTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndTrnID)
            Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnYield = New Global.System.Data.DataColumn("Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield)
            Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnFoCPCode = New Global.System.Data.DataColumn("FoCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCPCode)
            Me.columnBndBuyTrnID = New Global.System.Data.DataColumn("BndBuyTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndBuyTrnID)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnProceed = New Global.System.Data.DataColumn("Proceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProceed)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccInt)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnParID = New Global.System.Data.DataColumn("ParID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParID)
            Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnLIFOID = New Global.System.Data.DataColumn("LIFOID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIFOID)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnGainLoss = New Global.System.Data.DataColumn("GainLoss", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGainLoss)
            Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOrderBreachID)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnFoKeyInDate = New Global.System.Data.DataColumn("FoKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoKeyInDate)
            Me.columnFoKeyInBy = New Global.System.Data.DataColumn("FoKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoKeyInBy)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnqCPType = New Global.System.Data.DataColumn("qCPType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPType)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqSettleCode = New Global.System.Data.DataColumn("qSettleCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleCode)
            Me.columnqFinancialInst = New Global.System.Data.DataColumn("qFinancialInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFinancialInst)
            Me.columnCPBankName = New Global.System.Data.DataColumn("CPBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPBankName)
            Me.columnCPBankAcc = New Global.System.Data.DataColumn("CPBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPBankAcc)
            Me.columnCPBankAdd = New Global.System.Data.DataColumn("CPBankAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPBankAdd)
            Me.columnDealer = New Global.System.Data.DataColumn("Dealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealer)
            Me.columnCPContactPerson = New Global.System.Data.DataColumn("CPContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPContactPerson)
            Me.columnCPAddress = New Global.System.Data.DataColumn("CPAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnCPPostCode = New Global.System.Data.DataColumn("CPPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnCPEmail = New Global.System.Data.DataColumn("CPEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPEmail)
            Me.columnCPWebsite = New Global.System.Data.DataColumn("CPWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPWebsite)
            Me.columnCPTel = New Global.System.Data.DataColumn("CPTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTel)
            Me.columnCPFax = New Global.System.Data.DataColumn("CPFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPFax)
            Me.columnBICCode = New Global.System.Data.DataColumn("BICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBICCode)
            Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnPaymentEntityFor = New Global.System.Data.DataColumn("PaymentEntityFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityFor)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnFundCP = New Global.System.Data.DataColumn("FundCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCP)
            Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADINo)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnExtBnkAcc = New Global.System.Data.DataColumn("ExtBnkAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBnkAcc)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSingleIssue = New Global.System.Data.DataColumn("SingleIssue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSingleIssue)
            Me.columnSecCoupon = New Global.System.Data.DataColumn("SecCoupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCoupon)
            Me.columnSecFrequency = New Global.System.Data.DataColumn("SecFrequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFrequency)
            Me.columnSecMaturityDate = New Global.System.Data.DataColumn("SecMaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecMaturityDate)
            Me.columnExcelBasis = New Global.System.Data.DataColumn("ExcelBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelBasis)
            Me.columnCallableDate = New Global.System.Data.DataColumn("CallableDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallableDate)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnSecuredFlag = New Global.System.Data.DataColumn("SecuredFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecuredFlag)
            Me.columnSecLCD = New Global.System.Data.DataColumn("SecLCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecLCD)
            Me.columnSecNCD = New Global.System.Data.DataColumn("SecNCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecNCD)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnCPDealerName = New Global.System.Data.DataColumn("CPDealerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPDealerName)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnqBndTrnID.AllowDBNull = false
            Me.columnqBndTrnID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnFaceValue.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnYield.AllowDBNull = false
            Me.columnBookValue.AllowDBNull = false
            Me.columnFoCPCode.AllowDBNull = false
            Me.columnFoCPCode.MaxLength = 20
            Me.columnBndBuyTrnID.AllowDBNull = false
            Me.columnBndBuyTrnID.MaxLength = 26
            Me.columnFrequency.AllowDBNull = false
            Me.columnFrequency.MaxLength = 2
            Me.columnCoupon.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnProceed.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnAccInt.AllowDBNull = false
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnParID.AllowDBNull = false
            Me.columnParID.MaxLength = 19
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnLIFOID.AllowDBNull = false
            Me.columnLIFOID.MaxLength = 19
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustodianFee.AllowDBNull = false
            Me.columnCrossTrade.AllowDBNull = false
            Me.columnGainLoss.AllowDBNull = false
            Me.columnqOrderBreachID.AllowDBNull = false
            Me.columnqOrderBreachID.MaxLength = 19
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnFoKeyInDate.AllowDBNull = false
            Me.columnFoKeyInBy.AllowDBNull = false
            Me.columnFoKeyInBy.MaxLength = 20
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.AllowDBNull = false
            Me.columnCPName.MaxLength = 150
            Me.columnqCPType.AllowDBNull = false
            Me.columnInactive.AllowDBNull = false
            Me.columnqSettleCode.ReadOnly = true
            Me.columnqSettleCode.MaxLength = 1
            Me.columnqFinancialInst.AllowDBNull = false
            Me.columnqFinancialInst.MaxLength = 3
            Me.columnCPBankName.AllowDBNull = false
            Me.columnCPBankName.MaxLength = 50
            Me.columnCPBankAcc.AllowDBNull = false
            Me.columnCPBankAcc.MaxLength = 20
            Me.columnCPBankAdd.AllowDBNull = false
            Me.columnCPBankAdd.MaxLength = 150
            Me.columnDealer.AllowDBNull = false
            Me.columnDealer.MaxLength = 30
            Me.columnCPContactPerson.AllowDBNull = false
            Me.columnCPContactPerson.MaxLength = 250
            Me.columnCPAddress.AllowDBNull = false
            Me.columnCPAddress.MaxLength = 150
            Me.columnqCity.AllowDBNull = false
            Me.columnqCity.MaxLength = 5
            Me.columnCPPostCode.AllowDBNull = false
            Me.columnCPPostCode.MaxLength = 16
            Me.columnqState.AllowDBNull = false
            Me.columnqState.MaxLength = 5
            Me.columnqCountry.AllowDBNull = false
            Me.columnqCountry.MaxLength = 2
            Me.columnCPEmail.AllowDBNull = false
            Me.columnCPEmail.MaxLength = 255
            Me.columnCPWebsite.AllowDBNull = false
            Me.columnCPWebsite.MaxLength = 128
            Me.columnCPTel.AllowDBNull = false
            Me.columnCPTel.MaxLength = 64
            Me.columnCPFax.AllowDBNull = false
            Me.columnCPFax.MaxLength = 64
            Me.columnBICCode.AllowDBNull = false
            Me.columnBICCode.MaxLength = 30
            Me.columnqRank.AllowDBNull = false
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 50
            Me.columnFundDesc.AllowDBNull = false
            Me.columnFundDesc.MaxLength = 1073741823
            Me.columnPaymentEntityLoc.AllowDBNull = false
            Me.columnPaymentEntityLoc.MaxLength = 20
            Me.columnPaymentEntityFor.AllowDBNull = false
            Me.columnPaymentEntityFor.MaxLength = 20
            Me.columnqManagerCode.AllowDBNull = false
            Me.columnqManagerCode.MaxLength = 15
            Me.columnADI.AllowDBNull = false
            Me.columnADI.MaxLength = 20
            Me.columnFundCP.AllowDBNull = false
            Me.columnFundCP.MaxLength = 20
            Me.columnADINo.AllowDBNull = false
            Me.columnADINo.MaxLength = 20
            Me.columnUTFlag.AllowDBNull = false
            Me.columnExtBnkAcc.AllowDBNull = false
            Me.columnExtBnkAcc.MaxLength = 30
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 70
            Me.columnSingleIssue.AllowDBNull = false
            Me.columnSingleIssue.MaxLength = 15
            Me.columnSecCoupon.AllowDBNull = false
            Me.columnSecFrequency.AllowDBNull = false
            Me.columnSecMaturityDate.AllowDBNull = false
            Me.columnExcelBasis.AllowDBNull = false
            Me.columnCallableDate.AllowDBNull = false
            Me.columnqIssuerCode.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnRating.ReadOnly = true
            Me.columnRating.MaxLength = 10
            Me.columnSecuredFlag.AllowDBNull = false
            Me.columnSecLCD.AllowDBNull = false
            Me.columnSecNCD.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 250
            Me.columnCPDealerName.AllowDBNull = false
            Me.columnCPDealerName.MaxLength = 50
            Me.columnIslamic.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_RPTVBndConfirmationLetterRow() As sp_RPTVBndConfirmationLetterRow
            Return CType(Me.NewRow,sp_RPTVBndConfirmationLetterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_RPTVBndConfirmationLetterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_RPTVBndConfirmationLetterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_RPTVBndConfirmationLetterRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_RPTVBndConfirmationLetterRowChanged(Me, New sp_RPTVBndConfirmationLetterRowChangeEvent(CType(e.Row,sp_RPTVBndConfirmationLetterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_RPTVBndConfirmationLetterRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_RPTVBndConfirmationLetterRowChanging(Me, New sp_RPTVBndConfirmationLetterRowChangeEvent(CType(e.Row,sp_RPTVBndConfirmationLetterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_RPTVBndConfirmationLetterRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_RPTVBndConfirmationLetterRowDeleted(Me, New sp_RPTVBndConfirmationLetterRowChangeEvent(CType(e.Row,sp_RPTVBndConfirmationLetterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_RPTVBndConfirmationLetterRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_RPTVBndConfirmationLetterRowDeleting(Me, New sp_RPTVBndConfirmationLetterRowChangeEvent(CType(e.Row,sp_RPTVBndConfirmationLetterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_RPTVBndConfirmationLetterRow(ByVal row As sp_RPTVBndConfirmationLetterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsProBndFo = New dsProBndFo()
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
            attribute2.FixedValue = "sp_RPTVBndConfirmationLetterDataTable"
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
    Partial Public Class sp_RoundBndDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RoundBndRow)
        
        Private columnRoundBnd As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RoundBndRowChanging As sp_RoundBndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RoundBndRowChanged As sp_RoundBndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RoundBndRowDeleting As sp_RoundBndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RoundBndRowDeleted As sp_RoundBndRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
