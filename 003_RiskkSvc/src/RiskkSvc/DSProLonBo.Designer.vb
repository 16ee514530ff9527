Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DSProLonBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoLonApplicationMstSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoLonApplicationMstSdfRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoLonApplicationMstSdfRow
            Get
                Return CType(Me.Rows(index),BoLonApplicationMstSdfRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoLonApplicationMstSdfRowChanging As BoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoLonApplicationMstSdfRowChanged As BoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoLonApplicationMstSdfRowDeleting As BoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoLonApplicationMstSdfRowDeleted As BoLonApplicationMstSdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoLonApplicationMstSdfRow(ByVal row As BoLonApplicationMstSdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoLonApplicationMstSdfRow( _
                    ByVal qLoanAccCode As String,  _
                    ByVal LoanKind As String,  _
                    ByVal LoanName As String,  _
                    ByVal LoanType As String,  _
                    ByVal LoanNature As String,  _
                    ByVal LoanStructure As String,  _
                    ByVal PymtStructure As Short,  _
                    ByVal AuthorizedAmt As Decimal,  _
                    ByVal CommencementDate As Date,  _
                    ByVal LastPymtDate As Date,  _
                    ByVal NextPymtDate As Date,  _
                    ByVal IntAccrualDate As Date,  _
                    ByVal IntType As Short,  _
                    ByVal qBenchmarkCode As String,  _
                    ByVal IntPlus As Double,  _
                    ByVal IntRate As Double,  _
                    ByVal IntCmpdFreq As String,  _
                    ByVal PymtFreq As String,  _
                    ByVal FirstPymtDate As Date,  _
                    ByVal LoanTerm As Integer,  _
                    ByVal AmortPeriod As Integer,  _
                    ByVal PymtAmt As Decimal,  _
                    ByVal MaturityDate As Date,  _
                    ByVal LoanCallable As Boolean,  _
                    ByVal ConstEndDate As Date,  _
                    ByVal OtherTerms As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoLonApplicationMstSdfRow
            Dim rowBoLonApplicationMstSdfRow As BoLonApplicationMstSdfRow = CType(Me.NewRow,BoLonApplicationMstSdfRow)
            Dim columnValuesArray() As Object = New Object() {qLoanAccCode, LoanKind, LoanName, LoanType, LoanNature, LoanStructure, PymtStructure, AuthorizedAmt, CommencementDate, LastPymtDate, NextPymtDate, IntAccrualDate, IntType, qBenchmarkCode, IntPlus, IntRate, IntCmpdFreq, PymtFreq, FirstPymtDate, LoanTerm, AmortPeriod, PymtAmt, MaturityDate, LoanCallable, ConstEndDate, OtherTerms, KeyInDate, KeyInBy}
            rowBoLonApplicationMstSdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoLonApplicationMstSdfRow)
            Return rowBoLonApplicationMstSdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqLoanAccCode(ByVal qLoanAccCode As String) As BoLonApplicationMstSdfRow
            Return CType(Me.Rows.Find(New Object() {qLoanAccCode}),BoLonApplicationMstSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoLonApplicationMstSdfDataTable = CType(MyBase.Clone,BoLonApplicationMstSdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoLonApplicationMstSdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqLoanAccCode = MyBase.Columns("qLoanAccCode")
            Me.columnLoanKind = MyBase.Columns("LoanKind")
            Me.columnLoanName = MyBase.Columns("LoanName")
            Me.columnLoanType = MyBase.Columns("LoanType")
            Me.columnLoanNature = MyBase.Columns("LoanNature")
            Me.columnLoanStructure = MyBase.Columns("LoanStructure")
            Me.columnPymtStructure = MyBase.Columns("PymtStructure")
            Me.columnAuthorizedAmt = MyBase.Columns("AuthorizedAmt")
            Me.columnCommencementDate = MyBase.Columns("CommencementDate")
            Me.columnLastPymtDate = MyBase.Columns("LastPymtDate")
            Me.columnNextPymtDate = MyBase.Columns("NextPymtDate")
            Me.columnIntAccrualDate = MyBase.Columns("IntAccrualDate")
            Me.columnIntType = MyBase.Columns("IntType")
            Me.columnqBenchmarkCode = MyBase.Columns("qBenchmarkCode")
            Me.columnIntPlus = MyBase.Columns("IntPlus")
            Me.columnIntRate = MyBase.Columns("IntRate")
            Me.columnIntCmpdFreq = MyBase.Columns("IntCmpdFreq")
            Me.columnPymtFreq = MyBase.Columns("PymtFreq")
            Me.columnFirstPymtDate = MyBase.Columns("FirstPymtDate")
            Me.columnLoanTerm = MyBase.Columns("LoanTerm")
            Me.columnAmortPeriod = MyBase.Columns("AmortPeriod")
            Me.columnPymtAmt = MyBase.Columns("PymtAmt")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnLoanCallable = MyBase.Columns("LoanCallable")
            Me.columnConstEndDate = MyBase.Columns("ConstEndDate")
            Me.columnOtherTerms = MyBase.Columns("OtherTerms")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoLonApplicationMstSdfRow() As BoLonApplicationMstSdfRow
            Return CType(Me.NewRow,BoLonApplicationMstSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoLonApplicationMstSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoLonApplicationMstSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoLonApplicationMstSdfRowChangedEvent) Is Nothing) Then
                RaiseEvent BoLonApplicationMstSdfRowChanged(Me, New BoLonApplicationMstSdfRowChangeEvent(CType(e.Row,BoLonApplicationMstSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoLonApplicationMstSdfRowChangingEvent) Is Nothing) Then
                RaiseEvent BoLonApplicationMstSdfRowChanging(Me, New BoLonApplicationMstSdfRowChangeEvent(CType(e.Row,BoLonApplicationMstSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoLonApplicationMstSdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoLonApplicationMstSdfRowDeleted(Me, New BoLonApplicationMstSdfRowChangeEvent(CType(e.Row,BoLonApplicationMstSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoLonApplicationMstSdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoLonApplicationMstSdfRowDeleting(Me, New BoLonApplicationMstSdfRowChangeEvent(CType(e.Row,BoLonApplicationMstSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoLonApplicationMstSdfRow(ByVal row As BoLonApplicationMstSdfRow)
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
            attribute2.FixedValue = "BoLonApplicationMstSdfDataTable"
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
    Partial Public Class BoLonCollateralMstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoLonCollateralMstRow)
        
        Private columnqLoanAccCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnSecurityRatio As Global.System.Data.DataColumn
        
        Private columnLastValueDate As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoLonCollateralMst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
