Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCshPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCshPositionTrnRow)
        
        Private columnqCshTrnID As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqTranMethod As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnMaturityPrinciple As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnLiquidityProceed As Global.System.Data.DataColumn
        
        Private columnProceed As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqCshType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnSourceBankAccNo As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnOmgeoFlag As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnqOrderBreachID As Global.System.Data.DataColumn
        
        Private columnRolloverFlag As Global.System.Data.DataColumn
        
        Private columnTenor As Global.System.Data.DataColumn
        
        Private columnFIDealer As Global.System.Data.DataColumn
        
        Private columnInterestRM As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnFoCshAccruedValuation As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnRowChanging As FoCshPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnRowChanged As FoCshPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnRowDeleting As FoCshPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnRowDeleted As FoCshPositionTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Overloads Sub InitClass()
            Me.columnqCshTrnID = New Global.System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshTrnID)
            Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnMaturityPrinciple = New Global.System.Data.DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityPrinciple)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnLiquidityProceed = New Global.System.Data.DataColumn("LiquidityProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidityProceed)
            Me.columnProceed = New Global.System.Data.DataColumn("Proceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProceed)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqCshType = New Global.System.Data.DataColumn("qCshType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSourceBankAccNo = New Global.System.Data.DataColumn("SourceBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBankAccNo)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnOmgeoFlag = New Global.System.Data.DataColumn("OmgeoFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmgeoFlag)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOrderBreachID)
            Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnFIDealer = New Global.System.Data.DataColumn("FIDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDealer)
            Me.columnInterestRM = New Global.System.Data.DataColumn("InterestRM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestRM)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnFoCshAccruedValuation = New Global.System.Data.DataColumn("FoCshAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCshAccruedValuation)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCshTrnID}, true))
            Me.columnqCshTrnID.AllowDBNull = false
            Me.columnqCshTrnID.Unique = true
            Me.columnqCshTrnID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnRate.AllowDBNull = false
            Me.columnMaturityPrinciple.AllowDBNull = false
            Me.columnFaceValue.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnLiquidityProceed.AllowDBNull = false
            Me.columnProceed.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqCshType.AllowDBNull = false
            Me.columnqCshType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnSourceBankAccNo.AllowDBNull = false
            Me.columnSourceBankAccNo.MaxLength = 50
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustodianFee.AllowDBNull = false
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 1
            Me.columnOmgeoFlag.AllowDBNull = false
            Me.columnOmgeoFlag.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnqOrderBreachID.AllowDBNull = false
            Me.columnqOrderBreachID.MaxLength = 19
            Me.columnRolloverFlag.AllowDBNull = false
            Me.columnTenor.AllowDBNull = false
            Me.columnFIDealer.AllowDBNull = false
            Me.columnFIDealer.MaxLength = 50
            Me.columnInterestRM.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnFoCshAccruedValuation.AllowDBNull = false
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoCshPositionTrnRow() As FoCshPositionTrnRow
            Return CType(Me.NewRow,FoCshPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCshPositionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCshPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoCshPositionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowChanged(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshPositionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowChanging(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshPositionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowDeleted(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshPositionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowDeleting(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoCshPositionTrnRow(ByVal row As FoCshPositionTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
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
            attribute2.FixedValue = "FoCshPositionTrnDataTable"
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
    Partial Public Class sp_GenCashProjectionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionRow)
        
        Private columnqCshID As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnSetDate As Global.System.Data.DataColumn
        
        Private columnClearDate As Global.System.Data.DataColumn
        
        Private columnAmountFC As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnNAVFlag As Global.System.Data.DataColumn
        
        Private columnqTranID As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnSettlementLegFlag As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnAmountSC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GenCashProjection"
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
        Public ReadOnly Property qCshIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshID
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
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SetDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClearDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmountFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAVFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTranIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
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
        Public ReadOnly Property SettlementLegFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementLegFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmountSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountSC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionRow
            Get
                Return CType(Me.Rows(index),sp_GenCashProjectionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GenCashProjectionRowChanging As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GenCashProjectionRowChanged As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GenCashProjectionRowDeleting As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GenCashProjectionRowDeleted As sp_GenCashProjectionRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
