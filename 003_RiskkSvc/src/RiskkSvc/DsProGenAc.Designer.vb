Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenAc
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAACUnitPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAACUnitPricingTrnRow)
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnLastValueDate As Global.System.Data.DataColumn
        
        Private columnuFundCode As Global.System.Data.DataColumn
        
        Private columnLastNAV As Global.System.Data.DataColumn
        
        Private columnGAV As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnMgtFee As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnNewCapital As Global.System.Data.DataColumn
        
        Private columnNewUnits As Global.System.Data.DataColumn
        
        Private columnNAVPerUnit As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnUnitsBF As Global.System.Data.DataColumn
        
        Private columnUnitsCF As Global.System.Data.DataColumn
        
        Private columnCapitalBF As Global.System.Data.DataColumn
        
        Private columnMgtFeeBF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnCapitalCF As Global.System.Data.DataColumn
        
        Private columnMgtFeeCF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeCF As Global.System.Data.DataColumn
        
        Private columnMgtFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnMargin As Global.System.Data.DataColumn
        
        Private columnCheck1 As Global.System.Data.DataColumn
        
        Private columnPubPriceRnding As Global.System.Data.DataColumn
        
        Private columnCloseFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAACUnitPricingTrnRowDeleting As BoAAAACUnitPricingTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAACUnitPricingTrnRowDeleted As BoAAAACUnitPricingTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoAAAACUnitPricingTrnRow(ByVal row As BoAAAACUnitPricingTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoAAAACUnitPricingTrnRow( _
                    ByVal ValueDate As Date,  _
                    ByVal LastValueDate As Date,  _
                    ByVal uFundCode As String,  _
                    ByVal LastNAV As Decimal,  _
                    ByVal GAV As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal MgtFee As Decimal,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal NewCapital As Decimal,  _
                    ByVal NewUnits As Decimal,  _
                    ByVal NAVPerUnit As Decimal,  _
                    ByVal BuyPrice As Double,  _
                    ByVal SellPrice As Double,  _
                    ByVal UnitsBF As Decimal,  _
                    ByVal UnitsCF As Decimal,  _
                    ByVal CapitalBF As Decimal,  _
                    ByVal MgtFeeBF As Decimal,  _
                    ByVal TrusteeFeeBF As Decimal,  _
                    ByVal CapitalCF As Decimal,  _
                    ByVal MgtFeeCF As Decimal,  _
                    ByVal TrusteeFeeCF As Decimal,  _
                    ByVal MgtFeeRate As Double,  _
                    ByVal TrusteeFeeRate As Double,  _
                    ByVal Margin As Double,  _
                    ByVal Check1 As Decimal,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal CloseFlag As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoAAAACUnitPricingTrnRow
            Dim rowBoAAAACUnitPricingTrnRow As BoAAAACUnitPricingTrnRow = CType(Me.NewRow,BoAAAACUnitPricingTrnRow)
            Dim columnValuesArray() As Object = New Object() {ValueDate, LastValueDate, uFundCode, LastNAV, GAV, NAV, MgtFee, TrusteeFee, NewCapital, NewUnits, NAVPerUnit, BuyPrice, SellPrice, UnitsBF, UnitsCF, CapitalBF, MgtFeeBF, TrusteeFeeBF, CapitalCF, MgtFeeCF, TrusteeFeeCF, MgtFeeRate, TrusteeFeeRate, Margin, Check1, PubPriceRnding, CloseFlag, KeyInDate, KeyInBy}
            rowBoAAAACUnitPricingTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAACUnitPricingTrnRow)
            Return rowBoAAAACUnitPricingTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByValueDateuFundCode(ByVal ValueDate As Date, ByVal uFundCode As String) As BoAAAACUnitPricingTrnRow
            Return CType(Me.Rows.Find(New Object() {ValueDate, uFundCode}),BoAAAACUnitPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAACUnitPricingTrnDataTable = CType(MyBase.Clone,BoAAAACUnitPricingTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAACUnitPricingTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnLastValueDate = MyBase.Columns("LastValueDate")
            Me.columnuFundCode = MyBase.Columns("uFundCode")
            Me.columnLastNAV = MyBase.Columns("LastNAV")
            Me.columnGAV = MyBase.Columns("GAV")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnMgtFee = MyBase.Columns("MgtFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnNewCapital = MyBase.Columns("NewCapital")
            Me.columnNewUnits = MyBase.Columns("NewUnits")
            Me.columnNAVPerUnit = MyBase.Columns("NAVPerUnit")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnUnitsBF = MyBase.Columns("UnitsBF")
            Me.columnUnitsCF = MyBase.Columns("UnitsCF")
            Me.columnCapitalBF = MyBase.Columns("CapitalBF")
            Me.columnMgtFeeBF = MyBase.Columns("MgtFeeBF")
            Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
            Me.columnCapitalCF = MyBase.Columns("CapitalCF")
            Me.columnMgtFeeCF = MyBase.Columns("MgtFeeCF")
            Me.columnTrusteeFeeCF = MyBase.Columns("TrusteeFeeCF")
            Me.columnMgtFeeRate = MyBase.Columns("MgtFeeRate")
            Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
            Me.columnMargin = MyBase.Columns("Margin")
            Me.columnCheck1 = MyBase.Columns("Check1")
            Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
            Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnLastValueDate = New Global.System.Data.DataColumn("LastValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValueDate)
            Me.columnuFundCode = New Global.System.Data.DataColumn("uFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuFundCode)
            Me.columnLastNAV = New Global.System.Data.DataColumn("LastNAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastNAV)
            Me.columnGAV = New Global.System.Data.DataColumn("GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnMgtFee = New Global.System.Data.DataColumn("MgtFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgtFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnNewCapital = New Global.System.Data.DataColumn("NewCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewCapital)
            Me.columnNewUnits = New Global.System.Data.DataColumn("NewUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewUnits)
            Me.columnNAVPerUnit = New Global.System.Data.DataColumn("NAVPerUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVPerUnit)
            Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnUnitsBF = New Global.System.Data.DataColumn("UnitsBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBF)
            Me.columnUnitsCF = New Global.System.Data.DataColumn("UnitsCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCF)
            Me.columnCapitalBF = New Global.System.Data.DataColumn("CapitalBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalBF)
            Me.columnMgtFeeBF = New Global.System.Data.DataColumn("MgtFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgtFeeBF)
            Me.columnTrusteeFeeBF = New Global.System.Data.DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnCapitalCF = New Global.System.Data.DataColumn("CapitalCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalCF)
            Me.columnMgtFeeCF = New Global.System.Data.DataColumn("MgtFeeCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgtFeeCF)
            Me.columnTrusteeFeeCF = New Global.System.Data.DataColumn("TrusteeFeeCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeCF)
            Me.columnMgtFeeRate = New Global.System.Data.DataColumn("MgtFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgtFeeRate)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnMargin = New Global.System.Data.DataColumn("Margin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargin)
            Me.columnCheck1 = New Global.System.Data.DataColumn("Check1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck1)
            Me.columnPubPriceRnding = New Global.System.Data.DataColumn("PubPriceRnding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPubPriceRnding)
            Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnuFundCode}, true))
            Me.columnValueDate.AllowDBNull = false
            Me.columnLastValueDate.AllowDBNull = false
            Me.columnuFundCode.AllowDBNull = false
            Me.columnuFundCode.MaxLength = 15
            Me.columnLastNAV.AllowDBNull = false
            Me.columnGAV.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnMgtFee.AllowDBNull = false
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnNewCapital.AllowDBNull = false
            Me.columnNewUnits.AllowDBNull = false
            Me.columnNAVPerUnit.AllowDBNull = false
            Me.columnBuyPrice.AllowDBNull = false
            Me.columnSellPrice.AllowDBNull = false
            Me.columnUnitsBF.AllowDBNull = false
            Me.columnUnitsCF.AllowDBNull = false
            Me.columnCapitalBF.AllowDBNull = false
            Me.columnMgtFeeBF.AllowDBNull = false
            Me.columnTrusteeFeeBF.AllowDBNull = false
            Me.columnCapitalCF.AllowDBNull = false
            Me.columnMgtFeeCF.AllowDBNull = false
            Me.columnTrusteeFeeCF.AllowDBNull = false
            Me.columnMgtFeeRate.AllowDBNull = false
            Me.columnTrusteeFeeRate.AllowDBNull = false
            Me.columnMargin.AllowDBNull = false
            Me.columnCheck1.AllowDBNull = false
            Me.columnPubPriceRnding.AllowDBNull = false
            Me.columnCloseFlag.AllowDBNull = false
            Me.columnCloseFlag.MaxLength = 1
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoAAAACUnitPricingTrnRow() As BoAAAACUnitPricingTrnRow
            Return CType(Me.NewRow,BoAAAACUnitPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAACUnitPricingTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAACUnitPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAACUnitPricingTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAACUnitPricingTrnRowChanged(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAACUnitPricingTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAACUnitPricingTrnRowChanging(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAACUnitPricingTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAACUnitPricingTrnRowDeleted(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAACUnitPricingTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAACUnitPricingTrnRowDeleting(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoAAAACUnitPricingTrnRow(ByVal row As BoAAAACUnitPricingTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenAc = New DsProGenAc()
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
            attribute2.FixedValue = "BoAAAACUnitPricingTrnDataTable"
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
    Partial Public Class aaAAAACFundSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAACFundSdfRow)
        
        Private columnuFundCode As Global.System.Data.DataColumn
        
        Private columnuFundName As Global.System.Data.DataColumn
        
        Private columnuFundCurrency As Global.System.Data.DataColumn
        
        Private columnMgtFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnuFundMargin As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnqPoolID As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaAAAACFundSdf"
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
        Public ReadOnly Property uFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property uFundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property uFundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MgtFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgtFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property uFundMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuFundMargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qPoolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPoolID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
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
        
    End Class
    
End Class
End Namespace
