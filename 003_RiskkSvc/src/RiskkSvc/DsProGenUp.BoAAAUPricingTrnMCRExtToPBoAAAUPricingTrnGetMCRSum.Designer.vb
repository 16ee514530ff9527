Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnMCRExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnMCRExtRow)
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnGAVBC As Global.System.Data.DataColumn
        
        Private columnNAVBC As Global.System.Data.DataColumn
        
        Private columnNAVBFBC As Global.System.Data.DataColumn
        
        Private columnTotGainsBC As Global.System.Data.DataColumn
        
        Private columnClassNAVBC As Global.System.Data.DataColumn
        
        Private columnClassNAVBFBC As Global.System.Data.DataColumn
        
        Private columnClassGainsBC As Global.System.Data.DataColumn
        
        Private columnClassCapFXAdjBC As Global.System.Data.DataColumn
        
        Private columnClassNAVFC As Global.System.Data.DataColumn
        
        Private columnClassNAVBFFC As Global.System.Data.DataColumn
        
        Private columnClassGainsFC As Global.System.Data.DataColumn
        
        Private columnMngFeeBC As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBC As Global.System.Data.DataColumn
        
        Private columnLicenseFeeBC As Global.System.Data.DataColumn
        
        Private columnPerfFeeBC As Global.System.Data.DataColumn
        
        Private columnMngRebateBC As Global.System.Data.DataColumn
        
        Private columnGSTMngFeeBC As Global.System.Data.DataColumn
        
        Private columnGSTTrusteeFeeBC As Global.System.Data.DataColumn
        
        Private columnGSTLicenseFeeBC As Global.System.Data.DataColumn
        
        Private columnGSTPerfFeeBC As Global.System.Data.DataColumn
        
        Private columnBFNAVMCR As Global.System.Data.DataColumn
        
        Private columnTNAVMCR As Global.System.Data.DataColumn
        
        Private columnRoundingBC As Global.System.Data.DataColumn
        
        Private columnPerfFeeCBC As Global.System.Data.DataColumn
        
        Private columnGSTPerfFeeCBC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnGAVBC = New Global.System.Data.DataColumn("GAVBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAVBC)
            Me.columnNAVBC = New Global.System.Data.DataColumn("NAVBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBC)
            Me.columnNAVBFBC = New Global.System.Data.DataColumn("NAVBFBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBFBC)
            Me.columnTotGainsBC = New Global.System.Data.DataColumn("TotGainsBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotGainsBC)
            Me.columnClassNAVBC = New Global.System.Data.DataColumn("ClassNAVBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassNAVBC)
            Me.columnClassNAVBFBC = New Global.System.Data.DataColumn("ClassNAVBFBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassNAVBFBC)
            Me.columnClassGainsBC = New Global.System.Data.DataColumn("ClassGainsBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassGainsBC)
            Me.columnClassCapFXAdjBC = New Global.System.Data.DataColumn("ClassCapFXAdjBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassCapFXAdjBC)
            Me.columnClassNAVFC = New Global.System.Data.DataColumn("ClassNAVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassNAVFC)
            Me.columnClassNAVBFFC = New Global.System.Data.DataColumn("ClassNAVBFFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassNAVBFFC)
            Me.columnClassGainsFC = New Global.System.Data.DataColumn("ClassGainsFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassGainsFC)
            Me.columnMngFeeBC = New Global.System.Data.DataColumn("MngFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBC)
            Me.columnTrusteeFeeBC = New Global.System.Data.DataColumn("TrusteeFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBC)
            Me.columnLicenseFeeBC = New Global.System.Data.DataColumn("LicenseFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFeeBC)
            Me.columnPerfFeeBC = New Global.System.Data.DataColumn("PerfFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeBC)
            Me.columnMngRebateBC = New Global.System.Data.DataColumn("MngRebateBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBC)
            Me.columnGSTMngFeeBC = New Global.System.Data.DataColumn("GSTMngFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTMngFeeBC)
            Me.columnGSTTrusteeFeeBC = New Global.System.Data.DataColumn("GSTTrusteeFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTTrusteeFeeBC)
            Me.columnGSTLicenseFeeBC = New Global.System.Data.DataColumn("GSTLicenseFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTLicenseFeeBC)
            Me.columnGSTPerfFeeBC = New Global.System.Data.DataColumn("GSTPerfFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFeeBC)
            Me.columnBFNAVMCR = New Global.System.Data.DataColumn("BFNAVMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFNAVMCR)
            Me.columnTNAVMCR = New Global.System.Data.DataColumn("TNAVMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNAVMCR)
            Me.columnRoundingBC = New Global.System.Data.DataColumn("RoundingBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingBC)
            Me.columnPerfFeeCBC = New Global.System.Data.DataColumn("PerfFeeCBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeCBC)
            Me.columnGSTPerfFeeCBC = New Global.System.Data.DataColumn("GSTPerfFeeCBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFeeCBC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode}, true))
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 18
            Me.columnGAVBC.AllowDBNull = false
            Me.columnNAVBC.AllowDBNull = false
            Me.columnNAVBFBC.AllowDBNull = false
            Me.columnTotGainsBC.AllowDBNull = false
            Me.columnClassNAVBC.AllowDBNull = false
            Me.columnClassNAVBFBC.AllowDBNull = false
            Me.columnClassGainsBC.AllowDBNull = false
            Me.columnClassCapFXAdjBC.AllowDBNull = false
            Me.columnClassNAVFC.AllowDBNull = false
            Me.columnClassNAVBFFC.AllowDBNull = false
            Me.columnClassGainsFC.AllowDBNull = false
            Me.columnMngFeeBC.AllowDBNull = false
            Me.columnTrusteeFeeBC.AllowDBNull = false
            Me.columnLicenseFeeBC.AllowDBNull = false
            Me.columnPerfFeeBC.AllowDBNull = false
            Me.columnMngRebateBC.AllowDBNull = false
            Me.columnGSTMngFeeBC.AllowDBNull = false
            Me.columnGSTTrusteeFeeBC.AllowDBNull = false
            Me.columnGSTLicenseFeeBC.AllowDBNull = false
            Me.columnGSTPerfFeeBC.AllowDBNull = false
            Me.columnBFNAVMCR.AllowDBNull = false
            Me.columnTNAVMCR.AllowDBNull = false
            Me.columnRoundingBC.AllowDBNull = false
            Me.columnPerfFeeCBC.AllowDBNull = false
            Me.columnGSTPerfFeeCBC.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoAAAUPricingTrnMCRExtRow() As BoAAAUPricingTrnMCRExtRow
            Return CType(Me.NewRow,BoAAAUPricingTrnMCRExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAUPricingTrnMCRExtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAUPricingTrnMCRExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowChanged(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowChanging(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowDeleted(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowDeleting(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingTrnMCRExtRow(ByVal row As BoAAAUPricingTrnMCRExtRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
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
            attribute2.FixedValue = "BoAAAUPricingTrnMCRExtDataTable"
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
    Partial Public Class pBoAAAUPricingTrnGetMCRSumDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetMCRSumRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnMCR As Global.System.Data.DataColumn
        
        Private columnNAVBF As Global.System.Data.DataColumn
        
        Private columnGains As Global.System.Data.DataColumn
        
        Private columnClassCapFXAdj As Global.System.Data.DataColumn
        
        Private columnFeeToday As Global.System.Data.DataColumn
        
        Private columnCapitalToday As Global.System.Data.DataColumn
        
        Private columnClassGains As Global.System.Data.DataColumn
        
        Private columnClassDistribution As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnNAVBFFXGains As Global.System.Data.DataColumn
        
        Private columnRoundingAdj As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAAUPricingTrnGetMCRSum"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAVBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClassCapFXAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassCapFXAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FeeTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeeToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CapitalTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapitalToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClassGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClassDistributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassDistribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAVBFFXGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVBFFXGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RoundingAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundingAdj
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetMCRSumRow
            Get
                Return CType(Me.Rows(index),pBoAAAUPricingTrnGetMCRSumRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowChanging As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowChanged As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowDeleting As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
