Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DSProLonBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvBoLonApplicationMstSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoLonApplicationMstSdfRow)
        
        Private columnqLoanAccCode As Global.System.Data.DataColumn
        
        Private columnLoanKind As Global.System.Data.DataColumn
        
        Private columnLoanName As Global.System.Data.DataColumn
        
        Private columnLoanType As Global.System.Data.DataColumn
        
        Private columnLoanNature As Global.System.Data.DataColumn
        
        Private columnLoanStructure As Global.System.Data.DataColumn
        
        Private columnPymtStructure As Global.System.Data.DataColumn
        
        Private columnAuthorizedAmt As Global.System.Data.DataColumn
        
        Private columnCommencementDate As Global.System.Data.DataColumn
        
        Private columnLastPymtDate As Global.System.Data.DataColumn
        
        Private columnNextPymtDate As Global.System.Data.DataColumn
        
        Private columnIntAccrualDate As Global.System.Data.DataColumn
        
        Private columnIntType As Global.System.Data.DataColumn
        
        Private columnqBenchmarkCode As Global.System.Data.DataColumn
        
        Private columnIntPlus As Global.System.Data.DataColumn
        
        Private columnIntRate As Global.System.Data.DataColumn
        
        Private columnIntCmpdFreq As Global.System.Data.DataColumn
        
        Private columnPymtFreq As Global.System.Data.DataColumn
        
        Private columnFirstPymtDate As Global.System.Data.DataColumn
        
        Private columnLoanTerm As Global.System.Data.DataColumn
        
        Private columnAmortPeriod As Global.System.Data.DataColumn
        
        Private columnPymtAmt As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnLoanCallable As Global.System.Data.DataColumn
        
        Private columnConstEndDate As Global.System.Data.DataColumn
        
        Private columnOtherTerms As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnAppDate As Global.System.Data.DataColumn
        
        Private columnqClientBankAcc As Global.System.Data.DataColumn
        
        Private columnqBorrowerCode As Global.System.Data.DataColumn
        
        Private columnqCountryCal As Global.System.Data.DataColumn
        
        Private columnCollateralFlag As Global.System.Data.DataColumn
        
        Private columnqSecAgentCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnAccPolicy As Global.System.Data.DataColumn
        
        Private columnHoldingBasis As Global.System.Data.DataColumn
        
        Private columnRndOption As Global.System.Data.DataColumn
        
        Private columnRndDecPoint As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoLonApplicationMstSdfRowChanging As pvBoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoLonApplicationMstSdfRowChanged As pvBoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoLonApplicationMstSdfRowDeleting As pvBoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoLonApplicationMstSdfRowDeleted As pvBoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqLoanAccCode = New Global.System.Data.DataColumn("qLoanAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLoanAccCode)
            Me.columnLoanKind = New Global.System.Data.DataColumn("LoanKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanKind)
            Me.columnLoanName = New Global.System.Data.DataColumn("LoanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanName)
            Me.columnLoanType = New Global.System.Data.DataColumn("LoanType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanType)
            Me.columnLoanNature = New Global.System.Data.DataColumn("LoanNature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanNature)
            Me.columnLoanStructure = New Global.System.Data.DataColumn("LoanStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanStructure)
            Me.columnPymtStructure = New Global.System.Data.DataColumn("PymtStructure", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPymtStructure)
            Me.columnAuthorizedAmt = New Global.System.Data.DataColumn("AuthorizedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizedAmt)
            Me.columnCommencementDate = New Global.System.Data.DataColumn("CommencementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommencementDate)
            Me.columnLastPymtDate = New Global.System.Data.DataColumn("LastPymtDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPymtDate)
            Me.columnNextPymtDate = New Global.System.Data.DataColumn("NextPymtDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextPymtDate)
            Me.columnIntAccrualDate = New Global.System.Data.DataColumn("IntAccrualDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntAccrualDate)
            Me.columnIntType = New Global.System.Data.DataColumn("IntType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntType)
            Me.columnqBenchmarkCode = New Global.System.Data.DataColumn("qBenchmarkCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBenchmarkCode)
            Me.columnIntPlus = New Global.System.Data.DataColumn("IntPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntPlus)
            Me.columnIntRate = New Global.System.Data.DataColumn("IntRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntRate)
            Me.columnIntCmpdFreq = New Global.System.Data.DataColumn("IntCmpdFreq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntCmpdFreq)
            Me.columnPymtFreq = New Global.System.Data.DataColumn("PymtFreq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPymtFreq)
            Me.columnFirstPymtDate = New Global.System.Data.DataColumn("FirstPymtDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstPymtDate)
            Me.columnLoanTerm = New Global.System.Data.DataColumn("LoanTerm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanTerm)
            Me.columnAmortPeriod = New Global.System.Data.DataColumn("AmortPeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortPeriod)
            Me.columnPymtAmt = New Global.System.Data.DataColumn("PymtAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPymtAmt)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnLoanCallable = New Global.System.Data.DataColumn("LoanCallable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanCallable)
            Me.columnConstEndDate = New Global.System.Data.DataColumn("ConstEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstEndDate)
            Me.columnOtherTerms = New Global.System.Data.DataColumn("OtherTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherTerms)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnAppDate = New Global.System.Data.DataColumn("AppDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppDate)
            Me.columnqClientBankAcc = New Global.System.Data.DataColumn("qClientBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientBankAcc)
            Me.columnqBorrowerCode = New Global.System.Data.DataColumn("qBorrowerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBorrowerCode)
            Me.columnqCountryCal = New Global.System.Data.DataColumn("qCountryCal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryCal)
            Me.columnCollateralFlag = New Global.System.Data.DataColumn("CollateralFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollateralFlag)
            Me.columnqSecAgentCode = New Global.System.Data.DataColumn("qSecAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSecAgentCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAccPolicy = New Global.System.Data.DataColumn("AccPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPolicy)
            Me.columnHoldingBasis = New Global.System.Data.DataColumn("HoldingBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldingBasis)
            Me.columnRndOption = New Global.System.Data.DataColumn("RndOption", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRndOption)
            Me.columnRndDecPoint = New Global.System.Data.DataColumn("RndDecPoint", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRndDecPoint)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqLoanAccCode}, true))
            Me.columnqLoanAccCode.AllowDBNull = false
            Me.columnqLoanAccCode.Unique = true
            Me.columnqLoanAccCode.MaxLength = 15
            Me.columnLoanKind.AllowDBNull = false
            Me.columnLoanKind.MaxLength = 50
            Me.columnLoanName.AllowDBNull = false
            Me.columnLoanName.MaxLength = 100
            Me.columnLoanType.AllowDBNull = false
            Me.columnLoanType.MaxLength = 50
            Me.columnLoanNature.AllowDBNull = false
            Me.columnLoanNature.MaxLength = 50
            Me.columnLoanStructure.AllowDBNull = false
            Me.columnLoanStructure.MaxLength = 150
            Me.columnPymtStructure.AllowDBNull = false
            Me.columnAuthorizedAmt.AllowDBNull = false
            Me.columnCommencementDate.AllowDBNull = false
            Me.columnLastPymtDate.AllowDBNull = false
            Me.columnNextPymtDate.AllowDBNull = false
            Me.columnIntAccrualDate.AllowDBNull = false
            Me.columnIntType.AllowDBNull = false
            Me.columnqBenchmarkCode.AllowDBNull = false
            Me.columnqBenchmarkCode.MaxLength = 15
            Me.columnIntPlus.AllowDBNull = false
            Me.columnIntRate.AllowDBNull = false
            Me.columnIntCmpdFreq.AllowDBNull = false
            Me.columnIntCmpdFreq.MaxLength = 5
            Me.columnPymtFreq.AllowDBNull = false
            Me.columnPymtFreq.MaxLength = 5
            Me.columnFirstPymtDate.AllowDBNull = false
            Me.columnLoanTerm.AllowDBNull = false
            Me.columnAmortPeriod.AllowDBNull = false
            Me.columnPymtAmt.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnLoanCallable.AllowDBNull = false
            Me.columnConstEndDate.AllowDBNull = false
            Me.columnOtherTerms.AllowDBNull = false
            Me.columnOtherTerms.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnAppDate.AllowDBNull = false
            Me.columnqClientBankAcc.AllowDBNull = false
            Me.columnqClientBankAcc.MaxLength = 20
            Me.columnqBorrowerCode.AllowDBNull = false
            Me.columnqBorrowerCode.MaxLength = 15
            Me.columnqCountryCal.AllowDBNull = false
            Me.columnqCountryCal.MaxLength = 2
            Me.columnCollateralFlag.AllowDBNull = false
            Me.columnqSecAgentCode.AllowDBNull = false
            Me.columnqSecAgentCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnAccPolicy.AllowDBNull = false
            Me.columnAccPolicy.MaxLength = 50
            Me.columnHoldingBasis.AllowDBNull = false
            Me.columnRndOption.AllowDBNull = false
            Me.columnRndDecPoint.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvBoLonApplicationMstSdfRow() As pvBoLonApplicationMstSdfRow
            Return CType(Me.NewRow,pvBoLonApplicationMstSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvBoLonApplicationMstSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvBoLonApplicationMstSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvBoLonApplicationMstSdfRowChanged(Me, New pvBoLonApplicationMstSdfRowChangeEvent(CType(e.Row,pvBoLonApplicationMstSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvBoLonApplicationMstSdfRowChanging(Me, New pvBoLonApplicationMstSdfRowChangeEvent(CType(e.Row,pvBoLonApplicationMstSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvBoLonApplicationMstSdfRowDeleted(Me, New pvBoLonApplicationMstSdfRowChangeEvent(CType(e.Row,pvBoLonApplicationMstSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvBoLonApplicationMstSdfRowDeleting(Me, New pvBoLonApplicationMstSdfRowChangeEvent(CType(e.Row,pvBoLonApplicationMstSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvBoLonApplicationMstSdfRow(ByVal row As pvBoLonApplicationMstSdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSProLonBo = New DSProLonBo()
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
            attribute2.FixedValue = "pvBoLonApplicationMstSdfDataTable"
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
    Partial Public Class spGenLoanProjScheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGenLoanProjScheduleRow)
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnNPD As Global.System.Data.DataColumn
        
        Private columnNPDYear As Global.System.Data.DataColumn
        
        Private columnOpenBal As Global.System.Data.DataColumn
        
        Private columnAccruedInt As Global.System.Data.DataColumn
        
        Private columnPrincipalPaid As Global.System.Data.DataColumn
        
        Private columnIntPaid As Global.System.Data.DataColumn
        
        Private columnExpensePaid As Global.System.Data.DataColumn
        
        Private columnPenaltyIntPaid As Global.System.Data.DataColumn
        
        Private columnIntCapitalise As Global.System.Data.DataColumn
        
        Private columnEndBal As Global.System.Data.DataColumn
        
        Private columnYrEndBal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGenLoanProjSchedule"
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NPDYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPDYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OpenBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrincipalPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExpensePaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpensePaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PenaltyIntPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenaltyIntPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntCapitaliseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntCapitalise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EndBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property YrEndBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYrEndBal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGenLoanProjScheduleRow
            Get
                Return CType(Me.Rows(index),spGenLoanProjScheduleRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGenLoanProjScheduleRowChanging As spGenLoanProjScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGenLoanProjScheduleRowChanged As spGenLoanProjScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGenLoanProjScheduleRowDeleting As spGenLoanProjScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGenLoanProjScheduleRowDeleted As spGenLoanProjScheduleRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
