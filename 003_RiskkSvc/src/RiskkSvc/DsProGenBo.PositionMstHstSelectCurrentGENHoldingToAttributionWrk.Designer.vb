Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowDeleting As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowDeleted As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow(ByVal row As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow( _
                    ByVal qMasterFlag As Integer,  _
                    ByVal HistoryDate As Date,  _
                    ByVal ParcelID As String,  _
                    ByVal qMasterID As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal FundName As String,  _
                    ByVal qStockCode As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal UTFlag As Short,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal ValueYTM As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal StockCurrency As String,  _
                    ByVal StockName As String,  _
                    ByVal iCalcMethod As Short,  _
                    ByVal Basis As Integer,  _
                    ByVal Frequency As Integer,  _
                    ByVal qCPCode As String,  _
                    ByVal fIntRate As Double,  _
                    ByVal PaymentFormula As String,  _
                    ByVal qInvType As String,  _
                    ByVal ValMethod As String,  _
                    ByVal DerTypeDesc As String) As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow
            Dim rowpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow = CType(Me.NewRow,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, ValueYTM, PriceCurr, StockCurrency, StockName, iCalcMethod, Basis, Frequency, qCPCode, fIntRate, PaymentFormula, qInvType, ValMethod, DerTypeDesc}
            rowpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
            Return rowpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable = CType(MyBase.Clone,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnfIntRate = MyBase.Columns("fIntRate")
            Me.columnPaymentFormula = MyBase.Columns("PaymentFormula")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnValMethod = MyBase.Columns("ValMethod")
            Me.columnDerTypeDesc = MyBase.Columns("DerTypeDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columniCalcMethod = New Global.System.Data.DataColumn("iCalcMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniCalcMethod)
            Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnfIntRate = New Global.System.Data.DataColumn("fIntRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfIntRate)
            Me.columnPaymentFormula = New Global.System.Data.DataColumn("PaymentFormula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentFormula)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.columnDerTypeDesc = New Global.System.Data.DataColumn("DerTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerTypeDesc)
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 50
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 50
            Me.columniCalcMethod.AllowDBNull = false
            Me.columnBasis.AllowDBNull = false
            Me.columnFrequency.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnfIntRate.AllowDBNull = false
            Me.columnPaymentFormula.ReadOnly = true
            Me.columnPaymentFormula.MaxLength = 100
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columnValMethod.AllowDBNull = false
            Me.columnValMethod.MaxLength = 3
            Me.columnDerTypeDesc.ReadOnly = true
            Me.columnDerTypeDesc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow() As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow
            Return CType(Me.NewRow,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChanged(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChanging(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowDeleted(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowDeleting(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow(ByVal row As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            attribute2.FixedValue = "pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable"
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
    Partial Public Class BoDORDAVIOAttributionWrkRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoDORDAVIOAttributionWrk As BoDORDAVIOAttributionWrkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOAttributionWrk = CType(Me.Table,BoDORDAVIOAttributionWrkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BizDate() As Date
            Get
                Return CType(Me(Me.tableBoDORDAVIOAttributionWrk.BizDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoDORDAVIOAttributionWrk.BizDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOAttributionWrk.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOAttributionWrk.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundVal() As Decimal
            Get
                Return CType(Me(Me.tableBoDORDAVIOAttributionWrk.FundValColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoDORDAVIOAttributionWrk.FundValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquityVal() As Decimal
            Get
                Return CType(Me(Me.tableBoDORDAVIOAttributionWrk.EquityValColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoDORDAVIOAttributionWrk.EquityValColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
