Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProEqtFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoDORDAVIOPositionMstHstSelectByFundViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoDORDAVIOPositionMstHstSelectByFundViewRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorName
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoDORDAVIOPositionMstHstSelectByFundViewRow
            Get
                Return CType(Me.Rows(index),pBoDORDAVIOPositionMstHstSelectByFundViewRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoDORDAVIOPositionMstHstSelectByFundViewRow(ByVal row As pBoDORDAVIOPositionMstHstSelectByFundViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoDORDAVIOPositionMstHstSelectByFundViewRow( _
                    ByVal qStockCode As String,  _
                    ByVal StockName As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal AvgCost As Decimal,  _
                    ByVal Price As Double,  _
                    ByVal UnGnL As Decimal,  _
                    ByVal TTrade As Integer,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal AvgCostSC As Decimal,  _
                    ByVal FreezeUnit As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal qAssetClass As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal qIntSector As Short,  _
                    ByVal Weight As Double,  _
                    ByVal SectorName As String,  _
                    ByVal StockCurrency As String) As pBoDORDAVIOPositionMstHstSelectByFundViewRow
            Dim rowpBoDORDAVIOPositionMstHstSelectByFundViewRow As pBoDORDAVIOPositionMstHstSelectByFundViewRow = CType(Me.NewRow,pBoDORDAVIOPositionMstHstSelectByFundViewRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, UnitFaceValue, CostFC, AvgCost, Price, UnGnL, TTrade, AccruedInterest, CostSC, AvgCostSC, FreezeUnit, MarketValueFC, qAssetClass, qKLSESector, qIntSector, Weight, SectorName, StockCurrency}
            rowpBoDORDAVIOPositionMstHstSelectByFundViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoDORDAVIOPositionMstHstSelectByFundViewRow)
            Return rowpBoDORDAVIOPositionMstHstSelectByFundViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoDORDAVIOPositionMstHstSelectByFundViewDataTable = CType(MyBase.Clone,pBoDORDAVIOPositionMstHstSelectByFundViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoDORDAVIOPositionMstHstSelectByFundViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnAvgCost = MyBase.Columns("AvgCost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnUnGnL = MyBase.Columns("UnGnL")
            Me.columnTTrade = MyBase.Columns("TTrade")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnAvgCostSC = MyBase.Columns("AvgCostSC")
            Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnSectorName = MyBase.Columns("SectorName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnL)
            Me.columnTTrade = New Global.System.Data.DataColumn("TTrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTrade)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnAvgCostSC = New Global.System.Data.DataColumn("AvgCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCostSC)
            Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreezeUnit)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorName)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 50
            Me.columnAvgCost.ReadOnly = true
            Me.columnUnGnL.ReadOnly = true
            Me.columnTTrade.ReadOnly = true
            Me.columnAvgCostSC.ReadOnly = true
            Me.columnMarketValueFC.ReadOnly = true
            Me.columnqAssetClass.MaxLength = 10
            Me.columnqKLSESector.ReadOnly = true
            Me.columnqIntSector.ReadOnly = true
            Me.columnWeight.ReadOnly = true
            Me.columnSectorName.MaxLength = 150
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoDORDAVIOPositionMstHstSelectByFundViewRow() As pBoDORDAVIOPositionMstHstSelectByFundViewRow
            Return CType(Me.NewRow,pBoDORDAVIOPositionMstHstSelectByFundViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoDORDAVIOPositionMstHstSelectByFundViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoDORDAVIOPositionMstHstSelectByFundViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectByFundViewRowChangedEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectByFundViewRowChanged(Me, New pBoDORDAVIOPositionMstHstSelectByFundViewRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectByFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectByFundViewRowChangingEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectByFundViewRowChanging(Me, New pBoDORDAVIOPositionMstHstSelectByFundViewRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectByFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectByFundViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectByFundViewRowDeleted(Me, New pBoDORDAVIOPositionMstHstSelectByFundViewRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectByFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pBoDORDAVIOPositionMstHstSelectByFundViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent pBoDORDAVIOPositionMstHstSelectByFundViewRowDeleting(Me, New pBoDORDAVIOPositionMstHstSelectByFundViewRowChangeEvent(CType(e.Row,pBoDORDAVIOPositionMstHstSelectByFundViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepBoDORDAVIOPositionMstHstSelectByFundViewRow(ByVal row As pBoDORDAVIOPositionMstHstSelectByFundViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtFo = New DsProEqtFo()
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
            attribute2.FixedValue = "pBoDORDAVIOPositionMstHstSelectByFundViewDataTable"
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
    Partial Public Class v_FoTrdLossBndDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_FoTrdLossBndRow)
        
        Private columnqBndTrnID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnWSPrice As Global.System.Data.DataColumn
        
        Private columnYield As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnProceed As Global.System.Data.DataColumn
        
        Private columnWSProfit As Global.System.Data.DataColumn
        
        Private columnWSSettledValue As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnFoBndDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnFoBndDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnFoBndKeyInDate As Global.System.Data.DataColumn
        
        Private columnFoBndKeyInBy As Global.System.Data.DataColumn
        
        Private columnqTradeLostID As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnTypeLosses As Global.System.Data.DataColumn
        
        Private columnMethodDeduct As Global.System.Data.DataColumn
        
        Private columnDealerDesc As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnDealerKeyInTime As Global.System.Data.DataColumn
        
        Private columnApprovalRemarks As Global.System.Data.DataColumn
        
        Private columnApprovalBy As Global.System.Data.DataColumn
        
        Private columnApprovalDateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "v_FoTrdLossBnd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
