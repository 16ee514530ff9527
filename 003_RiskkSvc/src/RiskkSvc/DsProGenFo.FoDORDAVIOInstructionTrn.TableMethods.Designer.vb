Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOInstructionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOInstructionTrnRow( _
                    ByVal qInstructionID As String,  _
                    ByVal qRepresentativeID As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal qTrnCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal Unit As Decimal,  _
                    ByVal Price As Double,  _
                    ByVal DCI_CurrencyPair As String,  _
                    ByVal DCI_BaseCurrency As String,  _
                    ByVal DCI_AltCurrency As String,  _
                    ByVal DCI_Tenor As Double,  _
                    ByVal DCI_SpotRate As Double,  _
                    ByVal DCI_StrikeRate As Double,  _
                    ByVal DCI_Yield As Double,  _
                    ByVal FX_BuyCur As String,  _
                    ByVal FX_SellCur As String,  _
                    ByVal FX_BuyRetailAmt As Decimal,  _
                    ByVal FX_SellRetailAmt As Decimal,  _
                    ByVal FX_ExchgRateRetail As Double,  _
                    ByVal FX_SettCurrency As String,  _
                    ByVal FX_CurrencyPair As String,  _
                    ByVal DIS_FundManager As String,  _
                    ByVal DIS_Market As String,  _
                    ByVal DIS_PriceLimit As Double,  _
                    ByVal PlacedVia As String,  _
                    ByVal Status As String,  _
                    ByVal Remark As String,  _
                    ByVal Email_Status As String,  _
                    ByVal Created_TimeStamp As Date,  _
                    ByVal Created_User As String,  _
                    ByVal Cancelled_TimeStamp As Date,  _
                    ByVal Cancelled_User As String,  _
                    ByVal Executed_TimeStamp As Date,  _
                    ByVal Executed_User As String) As FoDORDAVIOInstructionTrnRow
            Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
            rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
            Return rowFoDORDAVIOInstructionTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
            Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoDORDAVIOInstructionTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDCI_CurrencyPair = MyBase.Columns("DCI_CurrencyPair")
            Me.columnDCI_BaseCurrency = MyBase.Columns("DCI_BaseCurrency")
            Me.columnDCI_AltCurrency = MyBase.Columns("DCI_AltCurrency")
            Me.columnDCI_Tenor = MyBase.Columns("DCI_Tenor")
            Me.columnDCI_SpotRate = MyBase.Columns("DCI_SpotRate")
            Me.columnDCI_StrikeRate = MyBase.Columns("DCI_StrikeRate")
            Me.columnDCI_Yield = MyBase.Columns("DCI_Yield")
            Me.columnFX_BuyCur = MyBase.Columns("FX_BuyCur")
            Me.columnFX_SellCur = MyBase.Columns("FX_SellCur")
            Me.columnFX_BuyRetailAmt = MyBase.Columns("FX_BuyRetailAmt")
            Me.columnFX_SellRetailAmt = MyBase.Columns("FX_SellRetailAmt")
            Me.columnFX_ExchgRateRetail = MyBase.Columns("FX_ExchgRateRetail")
            Me.columnFX_SettCurrency = MyBase.Columns("FX_SettCurrency")
            Me.columnFX_CurrencyPair = MyBase.Columns("FX_CurrencyPair")
            Me.columnDIS_FundManager = MyBase.Columns("DIS_FundManager")
            Me.columnDIS_Market = MyBase.Columns("DIS_Market")
            Me.columnDIS_PriceLimit = MyBase.Columns("DIS_PriceLimit")
            Me.columnPlacedVia = MyBase.Columns("PlacedVia")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnEmail_Status = MyBase.Columns("Email_Status")
            Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
            Me.columnCreated_User = MyBase.Columns("Created_User")
            Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
            Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
            Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
            Me.columnExecuted_User = MyBase.Columns("Executed_User")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqRepresentativeID = New Global.System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDCI_CurrencyPair = New Global.System.Data.DataColumn("DCI_CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_CurrencyPair)
            Me.columnDCI_BaseCurrency = New Global.System.Data.DataColumn("DCI_BaseCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_BaseCurrency)
            Me.columnDCI_AltCurrency = New Global.System.Data.DataColumn("DCI_AltCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_AltCurrency)
            Me.columnDCI_Tenor = New Global.System.Data.DataColumn("DCI_Tenor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_Tenor)
            Me.columnDCI_SpotRate = New Global.System.Data.DataColumn("DCI_SpotRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_SpotRate)
            Me.columnDCI_StrikeRate = New Global.System.Data.DataColumn("DCI_StrikeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_StrikeRate)
            Me.columnDCI_Yield = New Global.System.Data.DataColumn("DCI_Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_Yield)
            Me.columnFX_BuyCur = New Global.System.Data.DataColumn("FX_BuyCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_BuyCur)
            Me.columnFX_SellCur = New Global.System.Data.DataColumn("FX_SellCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SellCur)
            Me.columnFX_BuyRetailAmt = New Global.System.Data.DataColumn("FX_BuyRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_BuyRetailAmt)
            Me.columnFX_SellRetailAmt = New Global.System.Data.DataColumn("FX_SellRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SellRetailAmt)
            Me.columnFX_ExchgRateRetail = New Global.System.Data.DataColumn("FX_ExchgRateRetail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_ExchgRateRetail)
            Me.columnFX_SettCurrency = New Global.System.Data.DataColumn("FX_SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SettCurrency)
            Me.columnFX_CurrencyPair = New Global.System.Data.DataColumn("FX_CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_CurrencyPair)
            Me.columnDIS_FundManager = New Global.System.Data.DataColumn("DIS_FundManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_FundManager)
            Me.columnDIS_Market = New Global.System.Data.DataColumn("DIS_Market", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_Market)
            Me.columnDIS_PriceLimit = New Global.System.Data.DataColumn("DIS_PriceLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_PriceLimit)
            Me.columnPlacedVia = New Global.System.Data.DataColumn("PlacedVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacedVia)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnEmail_Status = New Global.System.Data.DataColumn("Email_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Status)
            Me.columnCreated_TimeStamp = New Global.System.Data.DataColumn("Created_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_TimeStamp)
            Me.columnCreated_User = New Global.System.Data.DataColumn("Created_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_User)
            Me.columnCancelled_TimeStamp = New Global.System.Data.DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
            Me.columnCancelled_User = New Global.System.Data.DataColumn("Cancelled_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_User)
            Me.columnExecuted_TimeStamp = New Global.System.Data.DataColumn("Executed_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
            Me.columnExecuted_User = New Global.System.Data.DataColumn("Executed_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_User)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInstructionID}, true))
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.Unique = true
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.MaxLength = 20
            Me.columnDCI_CurrencyPair.MaxLength = 7
            Me.columnDCI_BaseCurrency.MaxLength = 3
            Me.columnDCI_AltCurrency.MaxLength = 3
            Me.columnFX_BuyCur.MaxLength = 3
            Me.columnFX_SellCur.MaxLength = 3
            Me.columnFX_SettCurrency.MaxLength = 3
            Me.columnFX_CurrencyPair.MaxLength = 7
            Me.columnDIS_FundManager.MaxLength = 50
            Me.columnDIS_Market.MaxLength = 50
            Me.columnPlacedVia.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnRemark.MaxLength = 150
            Me.columnEmail_Status.MaxLength = 150
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoDORDAVIOInstructionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoDORDAVIOInstructionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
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
            attribute2.FixedValue = "FoDORDAVIOInstructionTrnDataTable"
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
