Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentAccountHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentAccountHstRow)
        
        Private columncloseDate As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnPrevCloseDate As Global.System.Data.DataColumn
        
        Private columnlastPaidDate As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnSaleVolume As Global.System.Data.DataColumn
        
        Private columnSaleVolwComm As Global.System.Data.DataColumn
        
        Private columnBaseComm As Global.System.Data.DataColumn
        
        Private columnTrailerComm As Global.System.Data.DataColumn
        
        Private columnOverrideSaleComm As Global.System.Data.DataColumn
        
        Private columnOverrideTrailerComm As Global.System.Data.DataColumn
        
        Private columnTotalCommEarn As Global.System.Data.DataColumn
        
        Private columnCommGST As Global.System.Data.DataColumn
        
        Private columnCommPaid As Global.System.Data.DataColumn
        
        Private columnBFTrailerComm As Global.System.Data.DataColumn
        
        Private columnBFOvrTrailerComm As Global.System.Data.DataColumn
        
        Private columnBFOverrideComm As Global.System.Data.DataColumn
        
        Private columnBFBaseComm As Global.System.Data.DataColumn
        
        Private columnBFCommGST As Global.System.Data.DataColumn
        
        Private columnBFCummEarn As Global.System.Data.DataColumn
        
        Private columnBFCummPaid As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Add_AgentAccountHstRow(ByVal closeDate As Date, ByVal qAgentCode As String, ByVal PrevCloseDate As Date, ByVal lastPaidDate As Date, ByVal Currency As String, ByVal SaleVolume As Decimal, ByVal SaleVolwComm As Decimal, ByVal BaseComm As Decimal, ByVal TrailerComm As Decimal, ByVal OverrideSaleComm As Decimal, ByVal OverrideTrailerComm As Decimal, ByVal TotalCommEarn As Decimal, ByVal CommGST As Decimal, ByVal CommPaid As Decimal, ByVal BFTrailerComm As Decimal, ByVal BFOvrTrailerComm As Decimal, ByVal BFOverrideComm As Decimal, ByVal BFBaseComm As Decimal, ByVal BFCommGST As Decimal, ByVal BFCummEarn As Decimal, ByVal BFCummPaid As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentAccountHstRow
            Dim row_AgentAccountHstRow As _AgentAccountHstRow = CType(Me.NewRow,_AgentAccountHstRow)
            Dim columnValuesArray() As Object = New Object() {closeDate, qAgentCode, PrevCloseDate, lastPaidDate, Currency, SaleVolume, SaleVolwComm, BaseComm, TrailerComm, OverrideSaleComm, OverrideTrailerComm, TotalCommEarn, CommGST, CommPaid, BFTrailerComm, BFOvrTrailerComm, BFOverrideComm, BFBaseComm, BFCommGST, BFCummEarn, BFCummPaid, KeyInBy, KeyInDate}
            row_AgentAccountHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_AgentAccountHstRow)
            Return row_AgentAccountHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBycloseDateqAgentCodeCurrency(ByVal closeDate As Date, ByVal qAgentCode As String, ByVal Currency As String) As _AgentAccountHstRow
            Return CType(Me.Rows.Find(New Object() {closeDate, qAgentCode, Currency}),_AgentAccountHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _AgentAccountHstDataTable = CType(MyBase.Clone,_AgentAccountHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AgentAccountHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncloseDate = MyBase.Columns("closeDate")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnPrevCloseDate = MyBase.Columns("PrevCloseDate")
            Me.columnlastPaidDate = MyBase.Columns("lastPaidDate")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnSaleVolume = MyBase.Columns("SaleVolume")
            Me.columnSaleVolwComm = MyBase.Columns("SaleVolwComm")
            Me.columnBaseComm = MyBase.Columns("BaseComm")
            Me.columnTrailerComm = MyBase.Columns("TrailerComm")
            Me.columnOverrideSaleComm = MyBase.Columns("OverrideSaleComm")
            Me.columnOverrideTrailerComm = MyBase.Columns("OverrideTrailerComm")
            Me.columnTotalCommEarn = MyBase.Columns("TotalCommEarn")
            Me.columnCommGST = MyBase.Columns("CommGST")
            Me.columnCommPaid = MyBase.Columns("CommPaid")
            Me.columnBFTrailerComm = MyBase.Columns("BFTrailerComm")
            Me.columnBFOvrTrailerComm = MyBase.Columns("BFOvrTrailerComm")
            Me.columnBFOverrideComm = MyBase.Columns("BFOverrideComm")
            Me.columnBFBaseComm = MyBase.Columns("BFBaseComm")
            Me.columnBFCommGST = MyBase.Columns("BFCommGST")
            Me.columnBFCummEarn = MyBase.Columns("BFCummEarn")
            Me.columnBFCummPaid = MyBase.Columns("BFCummPaid")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columncloseDate = New Global.System.Data.DataColumn("closeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncloseDate)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnPrevCloseDate = New Global.System.Data.DataColumn("PrevCloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrevCloseDate)
            Me.columnlastPaidDate = New Global.System.Data.DataColumn("lastPaidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastPaidDate)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnSaleVolume = New Global.System.Data.DataColumn("SaleVolume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleVolume)
            Me.columnSaleVolwComm = New Global.System.Data.DataColumn("SaleVolwComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleVolwComm)
            Me.columnBaseComm = New Global.System.Data.DataColumn("BaseComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseComm)
            Me.columnTrailerComm = New Global.System.Data.DataColumn("TrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerComm)
            Me.columnOverrideSaleComm = New Global.System.Data.DataColumn("OverrideSaleComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideSaleComm)
            Me.columnOverrideTrailerComm = New Global.System.Data.DataColumn("OverrideTrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideTrailerComm)
            Me.columnTotalCommEarn = New Global.System.Data.DataColumn("TotalCommEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCommEarn)
            Me.columnCommGST = New Global.System.Data.DataColumn("CommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommGST)
            Me.columnCommPaid = New Global.System.Data.DataColumn("CommPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommPaid)
            Me.columnBFTrailerComm = New Global.System.Data.DataColumn("BFTrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFTrailerComm)
            Me.columnBFOvrTrailerComm = New Global.System.Data.DataColumn("BFOvrTrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFOvrTrailerComm)
            Me.columnBFOverrideComm = New Global.System.Data.DataColumn("BFOverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFOverrideComm)
            Me.columnBFBaseComm = New Global.System.Data.DataColumn("BFBaseComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFBaseComm)
            Me.columnBFCommGST = New Global.System.Data.DataColumn("BFCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFCommGST)
            Me.columnBFCummEarn = New Global.System.Data.DataColumn("BFCummEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFCummEarn)
            Me.columnBFCummPaid = New Global.System.Data.DataColumn("BFCummPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFCummPaid)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncloseDate, Me.columnqAgentCode, Me.columnCurrency}, true))
            Me.columncloseDate.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnPrevCloseDate.AllowDBNull = false
            Me.columnlastPaidDate.AllowDBNull = false
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnSaleVolume.AllowDBNull = false
            Me.columnSaleVolwComm.AllowDBNull = false
            Me.columnBaseComm.AllowDBNull = false
            Me.columnTrailerComm.AllowDBNull = false
            Me.columnOverrideSaleComm.AllowDBNull = false
            Me.columnOverrideTrailerComm.AllowDBNull = false
            Me.columnTotalCommEarn.AllowDBNull = false
            Me.columnCommGST.AllowDBNull = false
            Me.columnCommPaid.AllowDBNull = false
            Me.columnBFTrailerComm.AllowDBNull = false
            Me.columnBFOvrTrailerComm.AllowDBNull = false
            Me.columnBFOverrideComm.AllowDBNull = false
            Me.columnBFBaseComm.AllowDBNull = false
            Me.columnBFCommGST.AllowDBNull = false
            Me.columnBFCummEarn.AllowDBNull = false
            Me.columnBFCummPaid.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function New_AgentAccountHstRow() As _AgentAccountHstRow
            Return CType(Me.NewRow,_AgentAccountHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _AgentAccountHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AgentAccountHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentAccountHstRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentAccountHstRowChanged(Me, New _AgentAccountHstRowChangeEvent(CType(e.Row,_AgentAccountHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentAccountHstRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentAccountHstRowChanging(Me, New _AgentAccountHstRowChangeEvent(CType(e.Row,_AgentAccountHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentAccountHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentAccountHstRowDeleted(Me, New _AgentAccountHstRowChangeEvent(CType(e.Row,_AgentAccountHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentAccountHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentAccountHstRowDeleting(Me, New _AgentAccountHstRowChangeEvent(CType(e.Row,_AgentAccountHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Remove_AgentAccountHstRow(ByVal row As _AgentAccountHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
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
            attribute2.FixedValue = "_AgentAccountHstDataTable"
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
    Partial Public Class _AgentOverrideHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentOverrideHistoryRow)
        
        Private columnCloseDate As Global.System.Data.DataColumn
        
        Private columnqAgentcode As Global.System.Data.DataColumn
        
        Private columnqSubAgentcode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnAgentRank As Global.System.Data.DataColumn
        
        Private columnSubAgentRank As Global.System.Data.DataColumn
        
        Private columnSubAgentComm As Global.System.Data.DataColumn
        
        Private columnSubAgentSales As Global.System.Data.DataColumn
        
        Private columnOverrideRate As Global.System.Data.DataColumn
        
        Private columnOverrideComm As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesCharge As Global.System.Data.DataColumn
        
        Private columnOverrideBasis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgentOverrideHistory"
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
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSubAgentcode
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
        Public ReadOnly Property AgentRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubAgentRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubAgentCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideComm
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OverrideBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideBasis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentOverrideHistoryRow
            Get
                Return CType(Me.Rows(index),_AgentOverrideHistoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event _AgentOverrideHistoryRowChanging As _AgentOverrideHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event _AgentOverrideHistoryRowChanged As _AgentOverrideHistoryRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
