Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOTransactionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOTransactionTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UploadFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidationResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidationResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FileCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RecordSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOTransactionTrnRow
            Get
                Return CType(Me.Rows(index),FoDORDAVIOTransactionTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOTransactionTrnRowChanging As FoDORDAVIOTransactionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOTransactionTrnRowChanged As FoDORDAVIOTransactionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOTransactionTrnRowDeleting As FoDORDAVIOTransactionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOTransactionTrnRowDeleted As FoDORDAVIOTransactionTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOTransactionTrnRow(ByVal row As FoDORDAVIOTransactionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOTransactionTrnRow( _
                    ByVal qTempTrnID As String,  _
                    ByVal qBatchID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qTranMethod As Short,  _
                    ByVal qProductType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal qUniqueRef As String,  _
                    ByVal AccDate As Date,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal SettCurrency As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal TranPrice As Double,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal NetProceedFC As Decimal,  _
                    ByVal SaleCostFC As Decimal,  _
                    ByVal SaleCostSC As Decimal,  _
                    ByVal BuyParcelID As String,  _
                    ByVal YieldRate As Double,  _
                    ByVal AccInt As Decimal,  _
                    ByVal InterestToMaturity As Decimal,  _
                    ByVal RolloverFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal ExpBrokerageFee As Decimal,  _
                    ByVal ExpClearingFee As Decimal,  _
                    ByVal ExpStampDuty As Decimal,  _
                    ByVal ExpTax As Decimal,  _
                    ByVal ExpOtherFee As Decimal,  _
                    ByVal CorpExIncome As Decimal,  _
                    ByVal CorpExTax As Decimal,  _
                    ByVal CorpExFee As Decimal,  _
                    ByVal CorpExSettCurrency As String,  _
                    ByVal OtherRef As String,  _
                    ByVal ExercisePrice As Double,  _
                    ByVal ExerciseDate As Date,  _
                    ByVal CallDate As Date,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal NewStockCode As String,  _
                    ByVal CurrencyPair As String,  _
                    ByVal UploadFlag As String,  _
                    ByVal ErrDesc As String,  _
                    ByVal ValidationResult As String,  _
                    ByVal FileCategory As String,  _
                    ByVal RecordSeq As Integer,  _
                    ByVal qAssetAccType As String) As FoDORDAVIOTransactionTrnRow
            Dim rowFoDORDAVIOTransactionTrnRow As FoDORDAVIOTransactionTrnRow = CType(Me.NewRow,FoDORDAVIOTransactionTrnRow)
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, qFundCode, qStockCode, qTrnCode, qTranMethod, qProductType, qCPCode, qUniqueRef, AccDate, TradeDate, SettleDate, MaturityDate, SettCurrency, UnitFaceValue, TranPrice, ExchgRateSF, GrossProceed, NetProceed, NetProceedFC, SaleCostFC, SaleCostSC, BuyParcelID, YieldRate, AccInt, InterestToMaturity, RolloverFlag, IslamicFlag, ExpBrokerageFee, ExpClearingFee, ExpStampDuty, ExpTax, ExpOtherFee, CorpExIncome, CorpExTax, CorpExFee, CorpExSettCurrency, OtherRef, ExercisePrice, ExerciseDate, CallDate, LCD, NCD, NewStockCode, CurrencyPair, UploadFlag, ErrDesc, ValidationResult, FileCategory, RecordSeq, qAssetAccType}
            rowFoDORDAVIOTransactionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoDORDAVIOTransactionTrnRow)
            Return rowFoDORDAVIOTransactionTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As FoDORDAVIOTransactionTrnRow
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}),FoDORDAVIOTransactionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoDORDAVIOTransactionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOTransactionTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoDORDAVIOTransactionTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqUniqueRef = MyBase.Columns("qUniqueRef")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnNetProceedFC = MyBase.Columns("NetProceedFC")
            Me.columnSaleCostFC = MyBase.Columns("SaleCostFC")
            Me.columnSaleCostSC = MyBase.Columns("SaleCostSC")
            Me.columnBuyParcelID = MyBase.Columns("BuyParcelID")
            Me.columnYieldRate = MyBase.Columns("YieldRate")
            Me.columnAccInt = MyBase.Columns("AccInt")
            Me.columnInterestToMaturity = MyBase.Columns("InterestToMaturity")
            Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnExpBrokerageFee = MyBase.Columns("ExpBrokerageFee")
            Me.columnExpClearingFee = MyBase.Columns("ExpClearingFee")
            Me.columnExpStampDuty = MyBase.Columns("ExpStampDuty")
            Me.columnExpTax = MyBase.Columns("ExpTax")
            Me.columnExpOtherFee = MyBase.Columns("ExpOtherFee")
            Me.columnCorpExIncome = MyBase.Columns("CorpExIncome")
            Me.columnCorpExTax = MyBase.Columns("CorpExTax")
            Me.columnCorpExFee = MyBase.Columns("CorpExFee")
            Me.columnCorpExSettCurrency = MyBase.Columns("CorpExSettCurrency")
            Me.columnOtherRef = MyBase.Columns("OtherRef")
            Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
            Me.columnExerciseDate = MyBase.Columns("ExerciseDate")
            Me.columnCallDate = MyBase.Columns("CallDate")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnNewStockCode = MyBase.Columns("NewStockCode")
            Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
            Me.columnUploadFlag = MyBase.Columns("UploadFlag")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnValidationResult = MyBase.Columns("ValidationResult")
            Me.columnFileCategory = MyBase.Columns("FileCategory")
            Me.columnRecordSeq = MyBase.Columns("RecordSeq")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTempTrnID)
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqUniqueRef = New Global.System.Data.DataColumn("qUniqueRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUniqueRef)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetProceedFC = New Global.System.Data.DataColumn("NetProceedFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceedFC)
            Me.columnSaleCostFC = New Global.System.Data.DataColumn("SaleCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleCostFC)
            Me.columnSaleCostSC = New Global.System.Data.DataColumn("SaleCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleCostSC)
            Me.columnBuyParcelID = New Global.System.Data.DataColumn("BuyParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyParcelID)
            Me.columnYieldRate = New Global.System.Data.DataColumn("YieldRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYieldRate)
            Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccInt)
            Me.columnInterestToMaturity = New Global.System.Data.DataColumn("InterestToMaturity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestToMaturity)
            Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnExpBrokerageFee = New Global.System.Data.DataColumn("ExpBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpBrokerageFee)
            Me.columnExpClearingFee = New Global.System.Data.DataColumn("ExpClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpClearingFee)
            Me.columnExpStampDuty = New Global.System.Data.DataColumn("ExpStampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpStampDuty)
            Me.columnExpTax = New Global.System.Data.DataColumn("ExpTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpTax)
            Me.columnExpOtherFee = New Global.System.Data.DataColumn("ExpOtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpOtherFee)
            Me.columnCorpExIncome = New Global.System.Data.DataColumn("CorpExIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExIncome)
            Me.columnCorpExTax = New Global.System.Data.DataColumn("CorpExTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExTax)
            Me.columnCorpExFee = New Global.System.Data.DataColumn("CorpExFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExFee)
            Me.columnCorpExSettCurrency = New Global.System.Data.DataColumn("CorpExSettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExSettCurrency)
            Me.columnOtherRef = New Global.System.Data.DataColumn("OtherRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherRef)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnExerciseDate = New Global.System.Data.DataColumn("ExerciseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExerciseDate)
            Me.columnCallDate = New Global.System.Data.DataColumn("CallDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallDate)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnNewStockCode = New Global.System.Data.DataColumn("NewStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockCode)
            Me.columnCurrencyPair = New Global.System.Data.DataColumn("CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyPair)
            Me.columnUploadFlag = New Global.System.Data.DataColumn("UploadFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFlag)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnValidationResult = New Global.System.Data.DataColumn("ValidationResult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationResult)
            Me.columnFileCategory = New Global.System.Data.DataColumn("FileCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileCategory)
            Me.columnRecordSeq = New Global.System.Data.DataColumn("RecordSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordSeq)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
            Me.columnqTempTrnID.AllowDBNull = false
            Me.columnqTempTrnID.Unique = true
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqUniqueRef.AllowDBNull = false
            Me.columnqUniqueRef.MaxLength = 50
            Me.columnAccDate.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnTranPrice.AllowDBNull = false
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnNetProceedFC.AllowDBNull = false
            Me.columnSaleCostFC.AllowDBNull = false
            Me.columnSaleCostSC.AllowDBNull = false
            Me.columnBuyParcelID.AllowDBNull = false
            Me.columnBuyParcelID.MaxLength = 50
            Me.columnYieldRate.AllowDBNull = false
            Me.columnAccInt.AllowDBNull = false
            Me.columnInterestToMaturity.AllowDBNull = false
            Me.columnRolloverFlag.AllowDBNull = false
            Me.columnIslamicFlag.AllowDBNull = false
            Me.columnExpBrokerageFee.AllowDBNull = false
            Me.columnExpClearingFee.AllowDBNull = false
            Me.columnExpStampDuty.AllowDBNull = false
            Me.columnExpTax.AllowDBNull = false
            Me.columnExpOtherFee.AllowDBNull = false
            Me.columnCorpExIncome.AllowDBNull = false
            Me.columnCorpExTax.AllowDBNull = false
            Me.columnCorpExFee.AllowDBNull = false
            Me.columnCorpExSettCurrency.AllowDBNull = false
            Me.columnCorpExSettCurrency.MaxLength = 3
            Me.columnOtherRef.AllowDBNull = false
            Me.columnOtherRef.MaxLength = 50
            Me.columnExercisePrice.AllowDBNull = false
            Me.columnExerciseDate.AllowDBNull = false
            Me.columnCallDate.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnNewStockCode.AllowDBNull = false
            Me.columnNewStockCode.MaxLength = 50
            Me.columnCurrencyPair.AllowDBNull = false
            Me.columnCurrencyPair.MaxLength = 7
            Me.columnUploadFlag.AllowDBNull = false
            Me.columnUploadFlag.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnValidationResult.AllowDBNull = false
            Me.columnValidationResult.MaxLength = 100
            Me.columnFileCategory.AllowDBNull = false
            Me.columnFileCategory.MaxLength = 50
            Me.columnRecordSeq.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoDORDAVIOTransactionTrnRow() As FoDORDAVIOTransactionTrnRow
            Return CType(Me.NewRow,FoDORDAVIOTransactionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoDORDAVIOTransactionTrnRow(builder)
        End Function
        
    End Class
    
End Class
End Namespace
