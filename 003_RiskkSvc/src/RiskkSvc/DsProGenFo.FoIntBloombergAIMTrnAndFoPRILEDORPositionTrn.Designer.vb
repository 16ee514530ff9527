Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddFoIntBloombergAIMTrnRow( _
                    ByVal qBatchID As String,  _
                    ByVal TradeFeed_ID As String,  _
                    ByVal TransactionNumber As String,  _
                    ByVal SecurityProductKey As Integer,  _
                    ByVal AsOfTradeDate As Date,  _
                    ByVal RecordType As Integer,  _
                    ByVal TraderAccountName As String,  _
                    ByVal SecurityIdentifier As String,  _
                    ByVal BuySellCoverShortFlag As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettlementDate As Date,  _
                    ByVal Price As Double,  _
                    ByVal Yield As Double,  _
                    ByVal TradeAmount As Decimal,  _
                    ByVal CustomerAccountCounterParty As String,  _
                    ByVal SettlementAmount As Decimal,  _
                    ByVal AccruedInterestRepoInterest As Double,  _
                    ByVal SettlementCurrencyRate As Double,  _
                    ByVal SeriesExchangeCode As String,  _
                    ByVal Ticker As String,  _
                    ByVal CouponStrikePrice As Double,  _
                    ByVal SettlementCurrencyISOCode As String,  _
                    ByVal MaturityDateExpirationDate As Date,  _
                    ByVal DaysToMaturity As Integer,  _
                    ByVal PrincipalLoanAmount As Decimal,  _
                    ByVal TransactionCosts_Id As String,  _
                    ByVal Type As String,  _
                    ByVal MasterTicketNumber As String,  _
                    ByVal TransactionType As String,  _
                    ByVal Remark As String,  _
                    ByVal UploadTime As Date,  _
                    ByVal SalespersonLogin As String,  _
                    ByVal KeyInBy As String) As FoIntBloombergAIMTrnRow
            Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
            rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
            Return rowFoIntBloombergAIMTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
            Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoIntBloombergAIMTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnTradeFeed_ID = MyBase.Columns("TradeFeed_ID")
            Me.columnTransactionNumber = MyBase.Columns("TransactionNumber")
            Me.columnSecurityProductKey = MyBase.Columns("SecurityProductKey")
            Me.columnAsOfTradeDate = MyBase.Columns("AsOfTradeDate")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnTraderAccountName = MyBase.Columns("TraderAccountName")
            Me.columnSecurityIdentifier = MyBase.Columns("SecurityIdentifier")
            Me.columnBuySellCoverShortFlag = MyBase.Columns("BuySellCoverShortFlag")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnYield = MyBase.Columns("Yield")
            Me.columnTradeAmount = MyBase.Columns("TradeAmount")
            Me.columnCustomerAccountCounterParty = MyBase.Columns("CustomerAccountCounterParty")
            Me.columnSettlementAmount = MyBase.Columns("SettlementAmount")
            Me.columnAccruedInterestRepoInterest = MyBase.Columns("AccruedInterestRepoInterest")
            Me.columnSettlementCurrencyRate = MyBase.Columns("SettlementCurrencyRate")
            Me.columnSeriesExchangeCode = MyBase.Columns("SeriesExchangeCode")
            Me.columnTicker = MyBase.Columns("Ticker")
            Me.columnCouponStrikePrice = MyBase.Columns("CouponStrikePrice")
            Me.columnSettlementCurrencyISOCode = MyBase.Columns("SettlementCurrencyISOCode")
            Me.columnMaturityDateExpirationDate = MyBase.Columns("MaturityDateExpirationDate")
            Me.columnDaysToMaturity = MyBase.Columns("DaysToMaturity")
            Me.columnPrincipalLoanAmount = MyBase.Columns("PrincipalLoanAmount")
            Me.columnTransactionCosts_Id = MyBase.Columns("TransactionCosts_Id")
            Me.columnType = MyBase.Columns("Type")
            Me.columnMasterTicketNumber = MyBase.Columns("MasterTicketNumber")
            Me.columnTransactionType = MyBase.Columns("TransactionType")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnUploadTime = MyBase.Columns("UploadTime")
            Me.columnSalespersonLogin = MyBase.Columns("SalespersonLogin")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnTradeFeed_ID = New Global.System.Data.DataColumn("TradeFeed_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeFeed_ID)
            Me.columnTransactionNumber = New Global.System.Data.DataColumn("TransactionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionNumber)
            Me.columnSecurityProductKey = New Global.System.Data.DataColumn("SecurityProductKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityProductKey)
            Me.columnAsOfTradeDate = New Global.System.Data.DataColumn("AsOfTradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsOfTradeDate)
            Me.columnRecordType = New Global.System.Data.DataColumn("RecordType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            Me.columnTraderAccountName = New Global.System.Data.DataColumn("TraderAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraderAccountName)
            Me.columnSecurityIdentifier = New Global.System.Data.DataColumn("SecurityIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIdentifier)
            Me.columnBuySellCoverShortFlag = New Global.System.Data.DataColumn("BuySellCoverShortFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellCoverShortFlag)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettlementDate = New Global.System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnYield = New Global.System.Data.DataColumn("Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield)
            Me.columnTradeAmount = New Global.System.Data.DataColumn("TradeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeAmount)
            Me.columnCustomerAccountCounterParty = New Global.System.Data.DataColumn("CustomerAccountCounterParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAccountCounterParty)
            Me.columnSettlementAmount = New Global.System.Data.DataColumn("SettlementAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementAmount)
            Me.columnAccruedInterestRepoInterest = New Global.System.Data.DataColumn("AccruedInterestRepoInterest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterestRepoInterest)
            Me.columnSettlementCurrencyRate = New Global.System.Data.DataColumn("SettlementCurrencyRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCurrencyRate)
            Me.columnSeriesExchangeCode = New Global.System.Data.DataColumn("SeriesExchangeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesExchangeCode)
            Me.columnTicker = New Global.System.Data.DataColumn("Ticker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicker)
            Me.columnCouponStrikePrice = New Global.System.Data.DataColumn("CouponStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponStrikePrice)
            Me.columnSettlementCurrencyISOCode = New Global.System.Data.DataColumn("SettlementCurrencyISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCurrencyISOCode)
            Me.columnMaturityDateExpirationDate = New Global.System.Data.DataColumn("MaturityDateExpirationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDateExpirationDate)
            Me.columnDaysToMaturity = New Global.System.Data.DataColumn("DaysToMaturity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysToMaturity)
            Me.columnPrincipalLoanAmount = New Global.System.Data.DataColumn("PrincipalLoanAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalLoanAmount)
            Me.columnTransactionCosts_Id = New Global.System.Data.DataColumn("TransactionCosts_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionCosts_Id)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnMasterTicketNumber = New Global.System.Data.DataColumn("MasterTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTicketNumber)
            Me.columnTransactionType = New Global.System.Data.DataColumn("TransactionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionType)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnUploadTime = New Global.System.Data.DataColumn("UploadTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadTime)
            Me.columnSalespersonLogin = New Global.System.Data.DataColumn("SalespersonLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalespersonLogin)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnTradeFeed_ID.AllowDBNull = false
            Me.columnTradeFeed_ID.MaxLength = 50
            Me.columnTransactionNumber.AllowDBNull = false
            Me.columnTransactionNumber.MaxLength = 50
            Me.columnSecurityProductKey.AllowDBNull = false
            Me.columnAsOfTradeDate.AllowDBNull = false
            Me.columnRecordType.AllowDBNull = false
            Me.columnTraderAccountName.AllowDBNull = false
            Me.columnTraderAccountName.MaxLength = 50
            Me.columnSecurityIdentifier.AllowDBNull = false
            Me.columnSecurityIdentifier.MaxLength = 50
            Me.columnBuySellCoverShortFlag.AllowDBNull = false
            Me.columnBuySellCoverShortFlag.MaxLength = 50
            Me.columnTradeDate.AllowDBNull = false
            Me.columnSettlementDate.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnYield.AllowDBNull = false
            Me.columnTradeAmount.AllowDBNull = false
            Me.columnCustomerAccountCounterParty.AllowDBNull = false
            Me.columnCustomerAccountCounterParty.MaxLength = 20
            Me.columnSettlementAmount.AllowDBNull = false
            Me.columnAccruedInterestRepoInterest.AllowDBNull = false
            Me.columnSettlementCurrencyRate.AllowDBNull = false
            Me.columnSeriesExchangeCode.AllowDBNull = false
            Me.columnSeriesExchangeCode.MaxLength = 50
            Me.columnTicker.AllowDBNull = false
            Me.columnTicker.MaxLength = 50
            Me.columnCouponStrikePrice.AllowDBNull = false
            Me.columnSettlementCurrencyISOCode.AllowDBNull = false
            Me.columnSettlementCurrencyISOCode.MaxLength = 3
            Me.columnMaturityDateExpirationDate.AllowDBNull = false
            Me.columnDaysToMaturity.AllowDBNull = false
            Me.columnPrincipalLoanAmount.AllowDBNull = false
            Me.columnTransactionCosts_Id.AllowDBNull = false
            Me.columnTransactionCosts_Id.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnMasterTicketNumber.AllowDBNull = false
            Me.columnMasterTicketNumber.MaxLength = 50
            Me.columnTransactionType.AllowDBNull = false
            Me.columnTransactionType.MaxLength = 50
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 50
            Me.columnUploadTime.AllowDBNull = false
            Me.columnSalespersonLogin.AllowDBNull = false
            Me.columnSalespersonLogin.MaxLength = 50
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
            Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoIntBloombergAIMTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoIntBloombergAIMTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoIntBloombergAIMTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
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
            attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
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
    Partial Public Class FoPRILEDORPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoPRILEDORPositionTrnRow)
        
        Private columnqCTMID As Global.System.Data.DataColumn
        
        Private columnqBlockID As Global.System.Data.DataColumn
        
        Private columnqAllocationID As Global.System.Data.DataColumn
        
        Private columnBrokerBIC As Global.System.Data.DataColumn
        
        Private columnClientBIC As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnDealPrice As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnBlock_Quantity As Global.System.Data.DataColumn
        
        Private columnBlock_GrossProceed As Global.System.Data.DataColumn
        
        Private columnBlock_Commission As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnAllocationQuantity As Global.System.Data.DataColumn
        
        Private columnAllocationGrossProceed As Global.System.Data.DataColumn
        
        Private columnAllocationNetProceed As Global.System.Data.DataColumn
        
        Private columnAllocationCommission As Global.System.Data.DataColumn
        
        Private columnClearingFee As Global.System.Data.DataColumn
        
        Private columnStampDuty As Global.System.Data.DataColumn
        
        Private columnGST As Global.System.Data.DataColumn
        
        Private columnAccInt As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnMatchStatus As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnBrokerRefNo As Global.System.Data.DataColumn
        
        Private columnCycle As Global.System.Data.DataColumn
        
        Private columnValidated As Global.System.Data.DataColumn
        
        Private columnValidatedDate As Global.System.Data.DataColumn
        
        Private columnValidatedBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoPRILEDORPositionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCTMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCTMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBlockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBlockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAllocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAllocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BrokerBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerBIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientBIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoPRILEDORPositionTrnRowChanging As FoPRILEDORPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoPRILEDORPositionTrnRowChanged As FoPRILEDORPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoPRILEDORPositionTrnRowDeleting As FoPRILEDORPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoPRILEDORPositionTrnRowDeleted As FoPRILEDORPositionTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
