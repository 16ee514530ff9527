Option Strict Off
Option Explicit On

Imports System

Namespace RiskkSvc
Partial Public Class DsProDevFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCurOrderTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCurOrderTrnHstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqCurTrnID = New Global.System.Data.DataColumn("qCurTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurTrnID)
            Me.columnqCurTrnCloseID = New Global.System.Data.DataColumn("qCurTrnCloseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurTrnCloseID)
            Me.columnqGroupID = New Global.System.Data.DataColumn("qGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqGroupID)
            Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnFixingDate = New Global.System.Data.DataColumn("FixingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixingDate)
            Me.columnDEV_MaturityDate = New Global.System.Data.DataColumn("DEV_MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_MaturityDate)
            Me.columnCurrencyPair = New Global.System.Data.DataColumn("CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyPair)
            Me.columnBuyCur = New Global.System.Data.DataColumn("BuyCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyCur)
            Me.columnSellCur = New Global.System.Data.DataColumn("SellCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellCur)
            Me.columnDEV_HedgeCurr = New Global.System.Data.DataColumn("DEV_HedgeCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_HedgeCurr)
            Me.columnSettledCurr = New Global.System.Data.DataColumn("SettledCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettledCurr)
            Me.columnDEV_FaceValue = New Global.System.Data.DataColumn("DEV_FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_FaceValue)
            Me.columnBuyWSAmt = New Global.System.Data.DataColumn("BuyWSAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyWSAmt)
            Me.columnBuyRetailAmt = New Global.System.Data.DataColumn("BuyRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyRetailAmt)
            Me.columnSellWSAmt = New Global.System.Data.DataColumn("SellWSAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellWSAmt)
            Me.columnSellRetailAmt = New Global.System.Data.DataColumn("SellRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellRetailAmt)
            Me.columnExchgRateWS = New Global.System.Data.DataColumn("ExchgRateWS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateWS)
            Me.columnExchgRateRetail = New Global.System.Data.DataColumn("ExchgRateRetail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateRetail)
            Me.columnOrderBuyWSAmt = New Global.System.Data.DataColumn("OrderBuyWSAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderBuyWSAmt)
            Me.columnOrderBuyRetailAmt = New Global.System.Data.DataColumn("OrderBuyRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderBuyRetailAmt)
            Me.columnOrderSellWSAmt = New Global.System.Data.DataColumn("OrderSellWSAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderSellWSAmt)
            Me.columnOrderSellRetailAmt = New Global.System.Data.DataColumn("OrderSellRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderSellRetailAmt)
            Me.columnOrderExchgRateWS = New Global.System.Data.DataColumn("OrderExchgRateWS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderExchgRateWS)
            Me.columnOrderExchgRateRetail = New Global.System.Data.DataColumn("OrderExchgRateRetail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderExchgRateRetail)
            Me.columnDEV_ForwardPointBank = New Global.System.Data.DataColumn("DEV_ForwardPointBank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_ForwardPointBank)
            Me.columnDEV_ForwardPointClient = New Global.System.Data.DataColumn("DEV_ForwardPointClient", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_ForwardPointClient)
            Me.columnRefPriceWS = New Global.System.Data.DataColumn("RefPriceWS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefPriceWS)
            Me.columnRefPriceRetail = New Global.System.Data.DataColumn("RefPriceRetail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefPriceRetail)
            Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSProfit)
            Me.columnLastDonePrice = New Global.System.Data.DataColumn("LastDonePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDonePrice)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnqRepresentativeID = New Global.System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnTreasuryDealer = New Global.System.Data.DataColumn("TreasuryDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreasuryDealer)
            Me.columnEmail_Status = New Global.System.Data.DataColumn("Email_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Status)
            Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaHedgeTagKey)
            Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnReferenceNo = New Global.System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNo)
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
            Me.columnCloseRefPrice = New Global.System.Data.DataColumn("CloseRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseRefPrice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqCurTrnID, Me.columnqCurTrnCloseID, Me.columnqGroupID}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqCurTrnID.AllowDBNull = false
            Me.columnqCurTrnID.MaxLength = 19
            Me.columnqCurTrnCloseID.AllowDBNull = false
            Me.columnqCurTrnCloseID.MaxLength = 19
            Me.columnqGroupID.AllowDBNull = false
            Me.columnqGroupID.MaxLength = 19
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnTradeDate.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnFixingDate.AllowDBNull = false
            Me.columnCurrencyPair.AllowDBNull = false
            Me.columnCurrencyPair.MaxLength = 7
            Me.columnBuyCur.MaxLength = 3
            Me.columnSellCur.MaxLength = 3
            Me.columnDEV_HedgeCurr.MaxLength = 3
            Me.columnSettledCurr.AllowDBNull = false
            Me.columnSettledCurr.MaxLength = 3
            Me.columnExchgRateWS.AllowDBNull = false
            Me.columnExchgRateRetail.AllowDBNull = false
            Me.columnRefPriceWS.AllowDBNull = false
            Me.columnRefPriceRetail.AllowDBNull = false
            Me.columnWSProfit.AllowDBNull = false
            Me.columnLastDonePrice.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 1
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnTreasuryDealer.AllowDBNull = false
            Me.columnTreasuryDealer.MaxLength = 150
            Me.columnEmail_Status.AllowDBNull = false
            Me.columnEmail_Status.MaxLength = 150
            Me.columnvaHedgeTagKey.AllowDBNull = false
            Me.columnvaHedgeTagKey.MaxLength = 30
            Me.columnValCode.AllowDBNull = false
            Me.columnValCode.MaxLength = 50
            Me.columnReferenceNo.AllowDBNull = false
            Me.columnReferenceNo.MaxLength = 20
            Me.columnOrderKeyInDate.AllowDBNull = false
            Me.columnOrderKeyInBy.AllowDBNull = false
            Me.columnOrderKeyInBy.MaxLength = 20
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnCloseRefPrice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoCurOrderTrnHstRow() As FoCurOrderTrnHstRow
            Return CType(Me.NewRow,FoCurOrderTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCurOrderTrnHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCurOrderTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoCurOrderTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnHstRowChanged(Me, New FoCurOrderTrnHstRowChangeEvent(CType(e.Row,FoCurOrderTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCurOrderTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnHstRowChanging(Me, New FoCurOrderTrnHstRowChangeEvent(CType(e.Row,FoCurOrderTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCurOrderTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnHstRowDeleted(Me, New FoCurOrderTrnHstRowChangeEvent(CType(e.Row,FoCurOrderTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCurOrderTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnHstRowDeleting(Me, New FoCurOrderTrnHstRowChangeEvent(CType(e.Row,FoCurOrderTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoCurOrderTrnHstRow(ByVal row As FoCurOrderTrnHstRow)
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
            attribute2.FixedValue = "FoCurOrderTrnHstDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoLnkPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoLnkPositionTrn As FoLnkPositionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoLnkPositionTrn = CType(Me.Table,FoLnkPositionTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qLnkTrnID() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qLnkTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qLnkTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qLnkOrderID() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qLnkOrderIDColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qLnkOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qInstructionIDColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qInstructionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qDerTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qDerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qCurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qCurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseCurrency() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.BaseCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.BaseCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AltCurrency() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.AltCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.AltCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.ExpiryDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.ExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableFoLnkPositionTrn.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qBankAccNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
