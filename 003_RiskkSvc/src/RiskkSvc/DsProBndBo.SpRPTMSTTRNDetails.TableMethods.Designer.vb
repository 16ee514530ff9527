Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_RPTMSTTRNDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addsp_RPTMSTTRNDetailsRow( _
                    ByVal qMasterID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal InvType As String,  _
                    ByVal BondDesc As String,  _
                    ByVal Islamic As Integer,  _
                    ByVal AssetClass As String,  _
                    ByVal MTDUnrealisedGnL As Decimal,  _
                    ByVal MTDUnrealisedFxGnL As Decimal,  _
                    ByVal MTDUnrealisedAmortAccre As Decimal,  _
                    ByVal MTDAccruedInterest As Decimal,  _
                    ByVal MTDECL As Decimal,  _
                    ByVal MTDRealisedGnL As Decimal,  _
                    ByVal MTDRealisedFXGnL As Decimal,  _
                    ByVal MTDRealisedAmortAccre As Decimal,  _
                    ByVal MTDRealisedAccInt As Decimal,  _
                    ByVal YTDUnrealisedAmortAccre As Decimal,  _
                    ByVal YTDAccruedInterest As Decimal,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal Coupon As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal Rating As String,  _
                    ByVal RatingAgency As String,  _
                    ByVal SectorName As String,  _
                    ByVal ACCDesc As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal AmortAccreation As Decimal,  _
                    ByVal UnrealisedGainsExchg As Decimal,  _
                    ByVal UnrealisedGainsStock As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal LastYearAccrInt As Decimal,  _
                    ByVal MaturityDate As Date) As sp_RPTMSTTRNDetailsRow
            Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
            rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
            Return rowsp_RPTMSTTRNDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_RPTMSTTRNDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnInvType = MyBase.Columns("InvType")
            Me.columnBondDesc = MyBase.Columns("BondDesc")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnAssetClass = MyBase.Columns("AssetClass")
            Me.columnMTDUnrealisedGnL = MyBase.Columns("MTDUnrealisedGnL")
            Me.columnMTDUnrealisedFxGnL = MyBase.Columns("MTDUnrealisedFxGnL")
            Me.columnMTDUnrealisedAmortAccre = MyBase.Columns("MTDUnrealisedAmortAccre")
            Me.columnMTDAccruedInterest = MyBase.Columns("MTDAccruedInterest")
            Me.columnMTDECL = MyBase.Columns("MTDECL")
            Me.columnMTDRealisedGnL = MyBase.Columns("MTDRealisedGnL")
            Me.columnMTDRealisedFXGnL = MyBase.Columns("MTDRealisedFXGnL")
            Me.columnMTDRealisedAmortAccre = MyBase.Columns("MTDRealisedAmortAccre")
            Me.columnMTDRealisedAccInt = MyBase.Columns("MTDRealisedAccInt")
            Me.columnYTDUnrealisedAmortAccre = MyBase.Columns("YTDUnrealisedAmortAccre")
            Me.columnYTDAccruedInterest = MyBase.Columns("YTDAccruedInterest")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnCoupon = MyBase.Columns("Coupon")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnRatingAgency = MyBase.Columns("RatingAgency")
            Me.columnSectorName = MyBase.Columns("SectorName")
            Me.columnACCDesc = MyBase.Columns("ACCDesc")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnLastYearAccrInt = MyBase.Columns("LastYearAccrInt")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnInvType = New Global.System.Data.DataColumn("InvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvType)
            Me.columnBondDesc = New Global.System.Data.DataColumn("BondDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondDesc)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnAssetClass = New Global.System.Data.DataColumn("AssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetClass)
            Me.columnMTDUnrealisedGnL = New Global.System.Data.DataColumn("MTDUnrealisedGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDUnrealisedGnL)
            Me.columnMTDUnrealisedFxGnL = New Global.System.Data.DataColumn("MTDUnrealisedFxGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDUnrealisedFxGnL)
            Me.columnMTDUnrealisedAmortAccre = New Global.System.Data.DataColumn("MTDUnrealisedAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDUnrealisedAmortAccre)
            Me.columnMTDAccruedInterest = New Global.System.Data.DataColumn("MTDAccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDAccruedInterest)
            Me.columnMTDECL = New Global.System.Data.DataColumn("MTDECL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDECL)
            Me.columnMTDRealisedGnL = New Global.System.Data.DataColumn("MTDRealisedGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDRealisedGnL)
            Me.columnMTDRealisedFXGnL = New Global.System.Data.DataColumn("MTDRealisedFXGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDRealisedFXGnL)
            Me.columnMTDRealisedAmortAccre = New Global.System.Data.DataColumn("MTDRealisedAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDRealisedAmortAccre)
            Me.columnMTDRealisedAccInt = New Global.System.Data.DataColumn("MTDRealisedAccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTDRealisedAccInt)
            Me.columnYTDUnrealisedAmortAccre = New Global.System.Data.DataColumn("YTDUnrealisedAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYTDUnrealisedAmortAccre)
            Me.columnYTDAccruedInterest = New Global.System.Data.DataColumn("YTDAccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYTDAccruedInterest)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnRatingAgency = New Global.System.Data.DataColumn("RatingAgency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingAgency)
            Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorName)
            Me.columnACCDesc = New Global.System.Data.DataColumn("ACCDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCDesc)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreation)
            Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
            Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLastYearAccrInt = New Global.System.Data.DataColumn("LastYearAccrInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastYearAccrInt)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnInvType.ReadOnly = true
            Me.columnInvType.MaxLength = 5
            Me.columnBondDesc.ReadOnly = true
            Me.columnBondDesc.MaxLength = 50
            Me.columnIslamic.AllowDBNull = false
            Me.columnAssetClass.ReadOnly = true
            Me.columnAssetClass.MaxLength = 10
            Me.columnMTDUnrealisedGnL.ReadOnly = true
            Me.columnMTDUnrealisedFxGnL.ReadOnly = true
            Me.columnMTDUnrealisedAmortAccre.ReadOnly = true
            Me.columnMTDAccruedInterest.ReadOnly = true
            Me.columnMTDECL.ReadOnly = true
            Me.columnMTDRealisedGnL.ReadOnly = true
            Me.columnMTDRealisedFXGnL.ReadOnly = true
            Me.columnMTDRealisedAmortAccre.ReadOnly = true
            Me.columnMTDRealisedAccInt.ReadOnly = true
            Me.columnYTDUnrealisedAmortAccre.ReadOnly = true
            Me.columnYTDAccruedInterest.ReadOnly = true
            Me.columnPurchaseYTM.ReadOnly = true
            Me.columnRating.MaxLength = 10
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSectorName.MaxLength = 150
            Me.columnACCDesc.MaxLength = 60
            Me.columnLastYearAccrInt.ReadOnly = true
            Me.columnMaturityDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
            Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_RPTMSTTRNDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_RPTMSTTRNDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_RPTMSTTRNDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_RPTMSTTRNDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_RPTMSTTRNDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_RPTMSTTRNDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProBndBo = New DsProBndBo()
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
            attribute2.FixedValue = "sp_RPTMSTTRNDetailsDataTable"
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
