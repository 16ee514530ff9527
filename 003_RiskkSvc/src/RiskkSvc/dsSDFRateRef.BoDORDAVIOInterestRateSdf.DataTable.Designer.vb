Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsSDFRateRef
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoDORDAVIOInterestRateSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOInterestRateSdfRow)
        
        Private columnBizDate As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnCreditType As Global.System.Data.DataColumn
        
        Private columnBasis As Global.System.Data.DataColumn
        
        Private columnParZero As Global.System.Data.DataColumn
        
        Private column0Day As Global.System.Data.DataColumn
        
        Private column1Day As Global.System.Data.DataColumn
        
        Private column7Day As Global.System.Data.DataColumn
        
        Private column30Day As Global.System.Data.DataColumn
        
        Private column60Day As Global.System.Data.DataColumn
        
        Private column91Day As Global.System.Data.DataColumn
        
        Private column182Day As Global.System.Data.DataColumn
        
        Private column275Day As Global.System.Data.DataColumn
        
        Private column360Day As Global.System.Data.DataColumn
        
        Private column1Year As Global.System.Data.DataColumn
        
        Private column2Year As Global.System.Data.DataColumn
        
        Private column3Year As Global.System.Data.DataColumn
        
        Private column5Year As Global.System.Data.DataColumn
        
        Private column7Year As Global.System.Data.DataColumn
        
        Private column10Year As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _1YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _2YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _3YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _5YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _7YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _10YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10Year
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIOInterestRateSdfRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIOInterestRateSdfRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOInterestRateSdfRowChanging As BoDORDAVIOInterestRateSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOInterestRateSdfRowChanged As BoDORDAVIOInterestRateSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOInterestRateSdfRowDeleting As BoDORDAVIOInterestRateSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOInterestRateSdfRowDeleted As BoDORDAVIOInterestRateSdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoDORDAVIOInterestRateSdfRow(ByVal row As BoDORDAVIOInterestRateSdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoDORDAVIOInterestRateSdfRow(ByVal BizDate As Date, ByVal qCurrencyCode As String, ByVal CreditType As String, ByVal Basis As Short, ByVal ParZero As Double, ByVal _0Day As Double, ByVal _1Day As Double, ByVal _7Day As Double, ByVal _30Day As Double, ByVal _60Day As Double, ByVal _91Day As Double, ByVal _182Day As Double, ByVal _275Day As Double, ByVal _360Day As Double, ByVal _1Year As Double, ByVal _2Year As Double, ByVal _3Year As Double, ByVal _5Year As Double, ByVal _7Year As Double, ByVal _10Year As Double) As BoDORDAVIOInterestRateSdfRow
            Dim rowBoDORDAVIOInterestRateSdfRow As BoDORDAVIOInterestRateSdfRow = CType(Me.NewRow,BoDORDAVIOInterestRateSdfRow)
            Dim columnValuesArray() As Object = New Object() {BizDate, qCurrencyCode, CreditType, Basis, ParZero, _0Day, _1Day, _7Day, _30Day, _60Day, _91Day, _182Day, _275Day, _360Day, _1Year, _2Year, _3Year, _5Year, _7Year, _10Year}
            rowBoDORDAVIOInterestRateSdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoDORDAVIOInterestRateSdfRow)
            Return rowBoDORDAVIOInterestRateSdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByBizDate(ByVal BizDate As Date) As BoDORDAVIOInterestRateSdfRow
            Return CType(Me.Rows.Find(New Object() {BizDate}),BoDORDAVIOInterestRateSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOInterestRateSdfDataTable = CType(MyBase.Clone,BoDORDAVIOInterestRateSdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOInterestRateSdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBizDate = MyBase.Columns("BizDate")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnCreditType = MyBase.Columns("CreditType")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnParZero = MyBase.Columns("ParZero")
            Me.column0Day = MyBase.Columns("0Day")
            Me.column1Day = MyBase.Columns("1Day")
            Me.column7Day = MyBase.Columns("7Day")
            Me.column30Day = MyBase.Columns("30Day")
            Me.column60Day = MyBase.Columns("60Day")
            Me.column91Day = MyBase.Columns("91Day")
            Me.column182Day = MyBase.Columns("182Day")
            Me.column275Day = MyBase.Columns("275Day")
            Me.column360Day = MyBase.Columns("360Day")
            Me.column1Year = MyBase.Columns("1Year")
            Me.column2Year = MyBase.Columns("2Year")
            Me.column3Year = MyBase.Columns("3Year")
            Me.column5Year = MyBase.Columns("5Year")
            Me.column7Year = MyBase.Columns("7Year")
            Me.column10Year = MyBase.Columns("10Year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBizDate = New Global.System.Data.DataColumn("BizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizDate)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnCreditType = New Global.System.Data.DataColumn("CreditType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditType)
            Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnParZero = New Global.System.Data.DataColumn("ParZero", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParZero)
            Me.column0Day = New Global.System.Data.DataColumn("0Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column0Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column0Day")
            Me.column0Day.ExtendedProperties.Add("Generator_UserColumnName", "0Day")
            MyBase.Columns.Add(Me.column0Day)
            Me.column1Day = New Global.System.Data.DataColumn("1Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Day")
            Me.column1Day.ExtendedProperties.Add("Generator_UserColumnName", "1Day")
            MyBase.Columns.Add(Me.column1Day)
            Me.column7Day = New Global.System.Data.DataColumn("7Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7Day")
            Me.column7Day.ExtendedProperties.Add("Generator_UserColumnName", "7Day")
            MyBase.Columns.Add(Me.column7Day)
            Me.column30Day = New Global.System.Data.DataColumn("30Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column30Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30Day")
            Me.column30Day.ExtendedProperties.Add("Generator_UserColumnName", "30Day")
            MyBase.Columns.Add(Me.column30Day)
            Me.column60Day = New Global.System.Data.DataColumn("60Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column60Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column60Day")
            Me.column60Day.ExtendedProperties.Add("Generator_UserColumnName", "60Day")
            MyBase.Columns.Add(Me.column60Day)
            Me.column91Day = New Global.System.Data.DataColumn("91Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column91Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column91Day")
            Me.column91Day.ExtendedProperties.Add("Generator_UserColumnName", "91Day")
            MyBase.Columns.Add(Me.column91Day)
            Me.column182Day = New Global.System.Data.DataColumn("182Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column182Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column182Day")
            Me.column182Day.ExtendedProperties.Add("Generator_UserColumnName", "182Day")
            MyBase.Columns.Add(Me.column182Day)
            Me.column275Day = New Global.System.Data.DataColumn("275Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column275Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column275Day")
            Me.column275Day.ExtendedProperties.Add("Generator_UserColumnName", "275Day")
            MyBase.Columns.Add(Me.column275Day)
            Me.column360Day = New Global.System.Data.DataColumn("360Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column360Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column360Day")
            Me.column360Day.ExtendedProperties.Add("Generator_UserColumnName", "360Day")
            MyBase.Columns.Add(Me.column360Day)
            Me.column1Year = New Global.System.Data.DataColumn("1Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Year")
            Me.column1Year.ExtendedProperties.Add("Generator_UserColumnName", "1Year")
            MyBase.Columns.Add(Me.column1Year)
            Me.column2Year = New Global.System.Data.DataColumn("2Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2Year")
            Me.column2Year.ExtendedProperties.Add("Generator_UserColumnName", "2Year")
            MyBase.Columns.Add(Me.column2Year)
            Me.column3Year = New Global.System.Data.DataColumn("3Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column3Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3Year")
            Me.column3Year.ExtendedProperties.Add("Generator_UserColumnName", "3Year")
            MyBase.Columns.Add(Me.column3Year)
            Me.column5Year = New Global.System.Data.DataColumn("5Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column5Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5Year")
            Me.column5Year.ExtendedProperties.Add("Generator_UserColumnName", "5Year")
            MyBase.Columns.Add(Me.column5Year)
            Me.column7Year = New Global.System.Data.DataColumn("7Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7Year")
            Me.column7Year.ExtendedProperties.Add("Generator_UserColumnName", "7Year")
            MyBase.Columns.Add(Me.column7Year)
            Me.column10Year = New Global.System.Data.DataColumn("10Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column10Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10Year")
            Me.column10Year.ExtendedProperties.Add("Generator_UserColumnName", "10Year")
            MyBase.Columns.Add(Me.column10Year)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBizDate}, true))
            Me.columnBizDate.AllowDBNull = false
            Me.columnBizDate.Unique = true
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnCreditType.AllowDBNull = false
            Me.columnCreditType.MaxLength = 3
            Me.columnBasis.AllowDBNull = false
            Me.columnParZero.AllowDBNull = false
            Me.column0Day.AllowDBNull = false
            Me.column1Day.AllowDBNull = false
            Me.column7Day.AllowDBNull = false
            Me.column30Day.AllowDBNull = false
            Me.column60Day.AllowDBNull = false
            Me.column91Day.AllowDBNull = false
            Me.column182Day.AllowDBNull = false
            Me.column275Day.AllowDBNull = false
            Me.column360Day.AllowDBNull = false
            Me.column1Year.AllowDBNull = false
            Me.column2Year.AllowDBNull = false
            Me.column3Year.AllowDBNull = false
            Me.column5Year.AllowDBNull = false
            Me.column7Year.AllowDBNull = false
            Me.column10Year.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOInterestRateSdfRow() As BoDORDAVIOInterestRateSdfRow
            Return CType(Me.NewRow,BoDORDAVIOInterestRateSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOInterestRateSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOInterestRateSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BoDORDAVIOInterestRateSdfRowChanged(Me, New BoDORDAVIOInterestRateSdfRowChangeEvent(CType(e.Row,BoDORDAVIOInterestRateSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BoDORDAVIOInterestRateSdfRowChanging(Me, New BoDORDAVIOInterestRateSdfRowChangeEvent(CType(e.Row,BoDORDAVIOInterestRateSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BoDORDAVIOInterestRateSdfRowDeleted(Me, New BoDORDAVIOInterestRateSdfRowChangeEvent(CType(e.Row,BoDORDAVIOInterestRateSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BoDORDAVIOInterestRateSdfRowDeleting(Me, New BoDORDAVIOInterestRateSdfRowChangeEvent(CType(e.Row,BoDORDAVIOInterestRateSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoDORDAVIOInterestRateSdfRow(ByVal row As BoDORDAVIOInterestRateSdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFRateRef = New dsSDFRateRef()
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
            attribute2.FixedValue = "BoDORDAVIOInterestRateSdfDataTable"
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
