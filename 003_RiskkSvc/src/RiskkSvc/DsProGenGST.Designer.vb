Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet

    Partial Public Class spSplitServNGSTFeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSplitServNGSTFeeRow)

        Private columnTBDate As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqCurrencyCode As Global.System.Data.DataColumn

        Private columnGLCode As Global.System.Data.DataColumn

        Private columnqSplitGL As Global.System.Data.DataColumn

        Private columnqPaymentType As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnSplitDrGL As Global.System.Data.DataColumn

        Private columnSplitCrGL As Global.System.Data.DataColumn

        Private columnServDrGL As Global.System.Data.DataColumn

        Private columnServCrGL As Global.System.Data.DataColumn

        Private columnGSTDrGL As Global.System.Data.DataColumn

        Private columnGSTCrGL As Global.System.Data.DataColumn

        Private columnGSTPmtFlag As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnGSTRate As Global.System.Data.DataColumn

        Private columnTotalAmt As Global.System.Data.DataColumn

        Private columnTaxCode As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnServAmt As Global.System.Data.DataColumn

        Private columnGSTAmt As Global.System.Data.DataColumn

        Private columnCPGSTNo As Global.System.Data.DataColumn

        Private columnJournalFlag As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property GSTRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property TotalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property TaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property ServAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property GSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property CPGSTNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPGSTNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property JournalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournalFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As spSplitServNGSTFeeRow
            Get
                Return CType(Me.Rows(index), spSplitServNGSTFeeRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event spSplitServNGSTFeeRowChanging As spSplitServNGSTFeeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event spSplitServNGSTFeeRowChanged As spSplitServNGSTFeeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event spSplitServNGSTFeeRowDeleting As spSplitServNGSTFeeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event spSplitServNGSTFeeRowDeleted As spSplitServNGSTFeeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Sub AddspSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Function AddspSplitServNGSTFeeRow( _
                    ByVal TBDate As Date, _
                    ByVal qFundCode As String, _
                    ByVal qCurrencyCode As String, _
                    ByVal GLCode As String, _
                    ByVal qSplitGL As String, _
                    ByVal qPaymentType As String, _
                    ByVal Description As String, _
                    ByVal SplitDrGL As String, _
                    ByVal SplitCrGL As String, _
                    ByVal ServDrGL As String, _
                    ByVal ServCrGL As String, _
                    ByVal GSTDrGL As String, _
                    ByVal GSTCrGL As String, _
                    ByVal GSTPmtFlag As Integer, _
                    ByVal KeyInDate As Date, _
                    ByVal KeyInBy As String, _
                    ByVal GSTRate As Integer, _
                    ByVal TotalAmt As Decimal, _
                    ByVal TaxCode As String, _
                    ByVal qCPCode As String, _
                    ByVal ServAmt As Decimal, _
                    ByVal GSTAmt As Decimal, _
                    ByVal CPGSTNo As String, _
                    ByVal JournalFlag As Integer) As spSplitServNGSTFeeRow
            Dim rowspSplitServNGSTFeeRow As spSplitServNGSTFeeRow = CType(Me.NewRow, spSplitServNGSTFeeRow)
            Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, GLCode, qSplitGL, qPaymentType, Description, SplitDrGL, SplitCrGL, ServDrGL, ServCrGL, GSTDrGL, GSTCrGL, GSTPmtFlag, KeyInDate, KeyInBy, GSTRate, TotalAmt, TaxCode, qCPCode, ServAmt, GSTAmt, CPGSTNo, JournalFlag}
            rowspSplitServNGSTFeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspSplitServNGSTFeeRow)
            Return rowspSplitServNGSTFeeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spSplitServNGSTFeeDataTable = CType(MyBase.Clone, spSplitServNGSTFeeDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spSplitServNGSTFeeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub InitVars()
            Me.columnTBDate = MyBase.Columns("TBDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnqSplitGL = MyBase.Columns("qSplitGL")
            Me.columnqPaymentType = MyBase.Columns("qPaymentType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSplitDrGL = MyBase.Columns("SplitDrGL")
            Me.columnSplitCrGL = MyBase.Columns("SplitCrGL")
            Me.columnServDrGL = MyBase.Columns("ServDrGL")
            Me.columnServCrGL = MyBase.Columns("ServCrGL")
            Me.columnGSTDrGL = MyBase.Columns("GSTDrGL")
            Me.columnGSTCrGL = MyBase.Columns("GSTCrGL")
            Me.columnGSTPmtFlag = MyBase.Columns("GSTPmtFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnGSTRate = MyBase.Columns("GSTRate")
            Me.columnTotalAmt = MyBase.Columns("TotalAmt")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnServAmt = MyBase.Columns("ServAmt")
            Me.columnGSTAmt = MyBase.Columns("GSTAmt")
            Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
            Me.columnJournalFlag = MyBase.Columns("JournalFlag")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitClass()
            Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqSplitGL = New Global.System.Data.DataColumn("qSplitGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSplitGL)
            Me.columnqPaymentType = New Global.System.Data.DataColumn("qPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSplitDrGL = New Global.System.Data.DataColumn("SplitDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitDrGL)
            Me.columnSplitCrGL = New Global.System.Data.DataColumn("SplitCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitCrGL)
            Me.columnServDrGL = New Global.System.Data.DataColumn("ServDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServDrGL)
            Me.columnServCrGL = New Global.System.Data.DataColumn("ServCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServCrGL)
            Me.columnGSTDrGL = New Global.System.Data.DataColumn("GSTDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDrGL)
            Me.columnGSTCrGL = New Global.System.Data.DataColumn("GSTCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCrGL)
            Me.columnGSTPmtFlag = New Global.System.Data.DataColumn("GSTPmtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPmtFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnGSTRate = New Global.System.Data.DataColumn("GSTRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRate)
            Me.columnTotalAmt = New Global.System.Data.DataColumn("TotalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmt)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnServAmt = New Global.System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServAmt)
            Me.columnGSTAmt = New Global.System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmt)
            Me.columnCPGSTNo = New Global.System.Data.DataColumn("CPGSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPGSTNo)
            Me.columnJournalFlag = New Global.System.Data.DataColumn("JournalFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalFlag)
            Me.columnTBDate.AllowDBNull = False
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = False
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnGLCode.AllowDBNull = False
            Me.columnGLCode.MaxLength = 20
            Me.columnqSplitGL.MaxLength = 6
            Me.columnqPaymentType.MaxLength = 5
            Me.columnDescription.MaxLength = 150
            Me.columnSplitDrGL.MaxLength = 6
            Me.columnSplitCrGL.MaxLength = 6
            Me.columnServDrGL.MaxLength = 6
            Me.columnServCrGL.MaxLength = 6
            Me.columnGSTDrGL.MaxLength = 6
            Me.columnGSTCrGL.MaxLength = 6
            Me.columnKeyInBy.MaxLength = 20
            Me.columnGSTRate.ReadOnly = True
            Me.columnTotalAmt.ReadOnly = True
            Me.columnTaxCode.MaxLength = 10
            Me.columnqCPCode.ReadOnly = True
            Me.columnqCPCode.MaxLength = 20
            Me.columnServAmt.ReadOnly = True
            Me.columnGSTAmt.ReadOnly = True
            Me.columnCPGSTNo.ReadOnly = True
            Me.columnCPGSTNo.MaxLength = 50
            Me.columnJournalFlag.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function NewspSplitServNGSTFeeRow() As spSplitServNGSTFeeRow
            Return CType(Me.NewRow, spSplitServNGSTFeeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spSplitServNGSTFeeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spSplitServNGSTFeeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spSplitServNGSTFeeRowChangedEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowChanged(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row, spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spSplitServNGSTFeeRowChangingEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowChanging(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row, spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spSplitServNGSTFeeRowDeletedEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowDeleted(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row, spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spSplitServNGSTFeeRowDeletingEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowDeleting(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row, spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub RemovespSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenGST = New DsProGenGST()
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
            attribute2.FixedValue = "spSplitServNGSTFeeDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class BoAAAGSTPmtRecTypeSdfRow
        Inherits Global.System.Data.DataRow

        Private tableBoAAAGSTPmtRecTypeSdf As BoAAAGSTPmtRecTypeSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAGSTPmtRecTypeSdf = CType(Me.Table, BoAAAGSTPmtRecTypeSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property qPmtRecType() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtRecTypeSdf.qPmtRecTypeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableBoAAAGSTPmtRecTypeSdf.qPmtRecTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtRecTypeSdf.DescriptionColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableBoAAAGSTPmtRecTypeSdf.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtRecTypeSdf.KeyInDateColumn), Date)
            End Get
            Set(value As Date)
                Me(Me.tableBoAAAGSTPmtRecTypeSdf.KeyInDateColumn) = value
            End Set
        End Property

    End Class

End Class
End Namespace
