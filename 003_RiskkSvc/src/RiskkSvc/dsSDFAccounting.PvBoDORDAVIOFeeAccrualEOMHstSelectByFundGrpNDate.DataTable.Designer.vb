Namespace RiskkSvc
Partial Public Class dsSDFAccounting
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
        
        Private columnEOMDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngFeePayDate As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeePayDate As Global.System.Data.DataColumn
        
        Private columnPerfFee As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnPerfFeePayDate As Global.System.Data.DataColumn
        
        Private columnPerfFeeTotalProfit As Global.System.Data.DataColumn
        
        Private columnMngFeePayFlag As Global.System.Data.DataColumn
        
        Private columnTrusteeFeePayFlag As Global.System.Data.DataColumn
        
        Private columnPerfFeePayFlag As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChanging As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChanged As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal EOMDate As Date, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal MngFeeRate As Double, ByVal MngFee As Decimal, ByVal MngFeePayDate As Date, ByVal TrusteeFee As Decimal, ByVal TrusteeFeeRate As Double, ByVal TrusteeFeePayDate As Date, ByVal PerfFee As Decimal, ByVal PerfFeeRate As Double, ByVal PerfFeePayDate As Date, ByVal PerfFeeTotalProfit As Decimal, ByVal MngFeePayFlag As String, ByVal TrusteeFeePayFlag As String, ByVal PerfFeePayFlag As String) As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow
            Dim rowpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow = CType(Me.NewRow,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, MngFeeRate, MngFee, MngFeePayDate, TrusteeFee, TrusteeFeeRate, TrusteeFeePayDate, PerfFee, PerfFeeRate, PerfFeePayDate, PerfFeeTotalProfit, MngFeePayFlag, TrusteeFeePayFlag, PerfFeePayFlag}
            rowpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Return rowpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable = CType(MyBase.Clone,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
            Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
            Me.columnPerfFee = MyBase.Columns("PerfFee")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
            Me.columnPerfFeeTotalProfit = MyBase.Columns("PerfFeeTotalProfit")
            Me.columnMngFeePayFlag = MyBase.Columns("MngFeePayFlag")
            Me.columnTrusteeFeePayFlag = MyBase.Columns("TrusteeFeePayFlag")
            Me.columnPerfFeePayFlag = MyBase.Columns("PerfFeePayFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngFeePayDate = New Global.System.Data.DataColumn("MngFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayDate)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnTrusteeFeePayDate = New Global.System.Data.DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
            Me.columnPerfFee = New Global.System.Data.DataColumn("PerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnPerfFeePayDate = New Global.System.Data.DataColumn("PerfFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayDate)
            Me.columnPerfFeeTotalProfit = New Global.System.Data.DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTotalProfit)
            Me.columnMngFeePayFlag = New Global.System.Data.DataColumn("MngFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayFlag)
            Me.columnTrusteeFeePayFlag = New Global.System.Data.DataColumn("TrusteeFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayFlag)
            Me.columnPerfFeePayFlag = New Global.System.Data.DataColumn("PerfFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayFlag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnMngFeeRate.AllowDBNull = false
            Me.columnMngFee.AllowDBNull = false
            Me.columnMngFeePayDate.AllowDBNull = false
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnTrusteeFeeRate.AllowDBNull = false
            Me.columnTrusteeFeePayDate.AllowDBNull = false
            Me.columnPerfFee.AllowDBNull = false
            Me.columnPerfFeeRate.AllowDBNull = false
            Me.columnPerfFeePayDate.AllowDBNull = false
            Me.columnPerfFeeTotalProfit.AllowDBNull = false
            Me.columnMngFeePayFlag.ReadOnly = true
            Me.columnMngFeePayFlag.MaxLength = 7
            Me.columnTrusteeFeePayFlag.ReadOnly = true
            Me.columnTrusteeFeePayFlag.MaxLength = 7
            Me.columnPerfFeePayFlag.ReadOnly = true
            Me.columnPerfFeePayFlag.MaxLength = 7
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow() As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow
            Return CType(Me.NewRow,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChanged(Me, New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChanging(Me, New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted(Me, New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting(Me, New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFAccounting = New dsSDFAccounting()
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
            attribute2.FixedValue = "pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable"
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
