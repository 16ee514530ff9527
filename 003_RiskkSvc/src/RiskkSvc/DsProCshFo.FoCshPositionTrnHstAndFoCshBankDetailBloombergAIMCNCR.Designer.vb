Option Strict Off
Option Explicit On

Namespace RiskkSvc
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCshPositionTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCshPositionTrnHstRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnHstRowChanged As FoCshPositionTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnHstRowDeleting As FoCshPositionTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshPositionTrnHstRowDeleted As FoCshPositionTrnHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoCshPositionTrnHstRow(ByVal row As FoCshPositionTrnHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoCshPositionTrnHstRow(ByVal HistoryDate As Date, ByVal qCshTrnID As String, ByVal SettleGroup As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal Rate As Double, ByVal MaturityPrinciple As Decimal, ByVal FaceValue As Decimal, ByVal Cost As Decimal, ByVal SettCurrency As String, ByVal LiquidityProceed As Decimal, ByVal Proceed As Decimal, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal qCshType As String, ByVal qCPCode As String, ByVal SourceBankAccNo As String, ByVal ExchgRateSF As Double, ByVal CustodianCode As String, ByVal CustodianFee As Decimal, ByVal Uploaded As String, ByVal OmgeoFlag As String, ByVal ErrDesc As String, ByVal qOrderBreachID As String, ByVal RolloverFlag As Integer, ByVal Tenor As Integer, ByVal FIDealer As String, ByVal InterestRM As Decimal, ByVal Remarks As String, ByVal FoCshAccruedValuation As Integer, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCshPositionTrnHstRow
            Dim rowFoCshPositionTrnHstRow As FoCshPositionTrnHstRow = CType(Me.NewRow,FoCshPositionTrnHstRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qCshTrnID, SettleGroup, qStockCode, qTrnCode, qTranMethod, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, OmgeoFlag, ErrDesc, qOrderBreachID, RolloverFlag, Tenor, FIDealer, InterestRM, Remarks, FoCshAccruedValuation, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
            rowFoCshPositionTrnHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoCshPositionTrnHstRow)
            Return rowFoCshPositionTrnHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByHistoryDateqCshTrnID(ByVal HistoryDate As Date, ByVal qCshTrnID As String) As FoCshPositionTrnHstRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qCshTrnID}),FoCshPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoCshPositionTrnHstDataTable = CType(MyBase.Clone,FoCshPositionTrnHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCshPositionTrnHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnMaturityPrinciple = MyBase.Columns("MaturityPrinciple")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnLiquidityProceed = MyBase.Columns("LiquidityProceed")
            Me.columnProceed = MyBase.Columns("Proceed")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqCshType = MyBase.Columns("qCshType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnSourceBankAccNo = MyBase.Columns("SourceBankAccNo")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnOmgeoFlag = MyBase.Columns("OmgeoFlag")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
            Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
            Me.columnTenor = MyBase.Columns("Tenor")
            Me.columnFIDealer = MyBase.Columns("FIDealer")
            Me.columnInterestRM = MyBase.Columns("InterestRM")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnFoCshAccruedValuation = MyBase.Columns("FoCshAccruedValuation")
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqCshTrnID}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqCshTrnID.AllowDBNull = false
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
        Public Function NewFoCshPositionTrnHstRow() As FoCshPositionTrnHstRow
            Return CType(Me.NewRow,FoCshPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCshPositionTrnHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCshPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoCshPositionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnHstRowChanged(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshPositionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnHstRowChanging(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshPositionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnHstRowDeleted(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshPositionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnHstRowDeleting(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoCshPositionTrnHstRow(ByVal row As FoCshPositionTrnHstRow)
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
            attribute2.FixedValue = "FoCshPositionTrnHstDataTable"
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
    Partial Public Class _FoCshBankDetail_BloombergAIM_CNCRDataTable
        Inherits Global.System.Data.TypedTableBase(Of _FoCshBankDetail_BloombergAIM_CNCRRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnCapitalInOut As Global.System.Data.DataColumn
        
    End Class
    
End Class
End Namespace
