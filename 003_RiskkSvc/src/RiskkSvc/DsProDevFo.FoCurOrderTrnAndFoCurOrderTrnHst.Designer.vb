Namespace RiskkSvc
Partial Public Class DsProDevFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCurOrderTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCurOrderTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurTrnID, Me.columnqCurTrnCloseID, Me.columnqGroupID}, true))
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
        Public Function NewFoCurOrderTrnRow() As FoCurOrderTrnRow
            Return CType(Me.NewRow,FoCurOrderTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCurOrderTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCurOrderTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoCurOrderTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnRowChanged(Me, New FoCurOrderTrnRowChangeEvent(CType(e.Row,FoCurOrderTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCurOrderTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnRowChanging(Me, New FoCurOrderTrnRowChangeEvent(CType(e.Row,FoCurOrderTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCurOrderTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnRowDeleted(Me, New FoCurOrderTrnRowChangeEvent(CType(e.Row,FoCurOrderTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCurOrderTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCurOrderTrnRowDeleting(Me, New FoCurOrderTrnRowChangeEvent(CType(e.Row,FoCurOrderTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoCurOrderTrnRow(ByVal row As FoCurOrderTrnRow)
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
            attribute2.FixedValue = "FoCurOrderTrnDataTable"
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
    Partial Public Class FoCurOrderTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCurOrderTrnHstRow)
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqCurTrnID As Global.System.Data.DataColumn
        
        Private columnqCurTrnCloseID As Global.System.Data.DataColumn
        
        Private columnqGroupID As Global.System.Data.DataColumn
        
        Private columnqInstructionID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnFixingDate As Global.System.Data.DataColumn
        
        Private columnDEV_MaturityDate As Global.System.Data.DataColumn
        
        Private columnCurrencyPair As Global.System.Data.DataColumn
        
        Private columnBuyCur As Global.System.Data.DataColumn
        
        Private columnSellCur As Global.System.Data.DataColumn
        
        Private columnDEV_HedgeCurr As Global.System.Data.DataColumn
        
        Private columnSettledCurr As Global.System.Data.DataColumn
        
        Private columnDEV_FaceValue As Global.System.Data.DataColumn
        
        Private columnBuyWSAmt As Global.System.Data.DataColumn
        
        Private columnBuyRetailAmt As Global.System.Data.DataColumn
        
        Private columnSellWSAmt As Global.System.Data.DataColumn
        
        Private columnSellRetailAmt As Global.System.Data.DataColumn
        
        Private columnExchgRateWS As Global.System.Data.DataColumn
        
        Private columnExchgRateRetail As Global.System.Data.DataColumn
        
        Private columnOrderBuyWSAmt As Global.System.Data.DataColumn
        
        Private columnOrderBuyRetailAmt As Global.System.Data.DataColumn
        
        Private columnOrderSellWSAmt As Global.System.Data.DataColumn
        
        Private columnOrderSellRetailAmt As Global.System.Data.DataColumn
        
        Private columnOrderExchgRateWS As Global.System.Data.DataColumn
        
        Private columnOrderExchgRateRetail As Global.System.Data.DataColumn
        
        Private columnDEV_ForwardPointBank As Global.System.Data.DataColumn
        
        Private columnDEV_ForwardPointClient As Global.System.Data.DataColumn
        
        Private columnRefPriceWS As Global.System.Data.DataColumn
        
        Private columnRefPriceRetail As Global.System.Data.DataColumn
        
        Private columnWSProfit As Global.System.Data.DataColumn
        
        Private columnLastDonePrice As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnqRepresentativeID As Global.System.Data.DataColumn
        
        Private columnTreasuryDealer As Global.System.Data.DataColumn
        
        Private columnEmail_Status As Global.System.Data.DataColumn
        
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        Private columnValCode As Global.System.Data.DataColumn
        
        Private columnReferenceNo As Global.System.Data.DataColumn
        
        Private columnOrderKeyInDate As Global.System.Data.DataColumn
        
        Private columnOrderKeyInBy As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnCloseRefPrice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCurOrderTrnHst"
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
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurTrnCloseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurTrnCloseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qInstructionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInstructionID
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FixingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEV_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_MaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyPair
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnHstRowChanging As FoCurOrderTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnHstRowChanged As FoCurOrderTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnHstRowDeleting As FoCurOrderTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnHstRowDeleted As FoCurOrderTrnHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
