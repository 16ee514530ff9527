Namespace RiskkSvc
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoDORDAVIOPaymentSettlementTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPaymentSettlementTrnRow)
        
        Private columnqPaymentID As Global.System.Data.DataColumn
        
        Private columnqBatchID As Global.System.Data.DataColumn
        
        Private columnqTranID As Global.System.Data.DataColumn
        
        Private columnReferenceNo As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnBeneficiaryID As Global.System.Data.DataColumn
        
        Private columnBeneficiaryName As Global.System.Data.DataColumn
        
        Private columnBeneficiaryBankAcc As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnBICCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnPaymentNo As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnUploadDate As Global.System.Data.DataColumn
        
        Private columnPaymentDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UploadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIOPaymentSettlementTrnRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIOPaymentSettlementTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPaymentSettlementTrnRowChanging As BoDORDAVIOPaymentSettlementTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPaymentSettlementTrnRowChanged As BoDORDAVIOPaymentSettlementTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPaymentSettlementTrnRowDeleting As BoDORDAVIOPaymentSettlementTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOPaymentSettlementTrnRowDeleted As BoDORDAVIOPaymentSettlementTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoDORDAVIOPaymentSettlementTrnRow(ByVal row As BoDORDAVIOPaymentSettlementTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoDORDAVIOPaymentSettlementTrnRow(ByVal qPaymentID As String, ByVal qBatchID As String, ByVal qTranID As String, ByVal ReferenceNo As String, ByVal qFundCode As String, ByVal BeneficiaryID As String, ByVal BeneficiaryName As String, ByVal BeneficiaryBankAcc As String, ByVal qCPCode As String, ByVal BICCode As String, ByVal qCurrencyCode As String, ByVal Amount As Decimal, ByVal PaymentType As String, ByVal PaymentNo As String, ByVal Status As String, ByVal UploadDate As Date, ByVal PaymentDate As Date, ByVal KeyInBy As String, ByVal KeyInDate As Date) As BoDORDAVIOPaymentSettlementTrnRow
            Dim rowBoDORDAVIOPaymentSettlementTrnRow As BoDORDAVIOPaymentSettlementTrnRow = CType(Me.NewRow,BoDORDAVIOPaymentSettlementTrnRow)
            Dim columnValuesArray() As Object = New Object() {qPaymentID, qBatchID, qTranID, ReferenceNo, qFundCode, BeneficiaryID, BeneficiaryName, BeneficiaryBankAcc, qCPCode, BICCode, qCurrencyCode, Amount, PaymentType, PaymentNo, Status, UploadDate, PaymentDate, KeyInBy, KeyInDate}
            rowBoDORDAVIOPaymentSettlementTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoDORDAVIOPaymentSettlementTrnRow)
            Return rowBoDORDAVIOPaymentSettlementTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqPaymentID(ByVal qPaymentID As String) As BoDORDAVIOPaymentSettlementTrnRow
            Return CType(Me.Rows.Find(New Object() {qPaymentID}),BoDORDAVIOPaymentSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOPaymentSettlementTrnDataTable = CType(MyBase.Clone,BoDORDAVIOPaymentSettlementTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOPaymentSettlementTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqPaymentID = MyBase.Columns("qPaymentID")
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnqTranID = MyBase.Columns("qTranID")
            Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnBeneficiaryID = MyBase.Columns("BeneficiaryID")
            Me.columnBeneficiaryName = MyBase.Columns("BeneficiaryName")
            Me.columnBeneficiaryBankAcc = MyBase.Columns("BeneficiaryBankAcc")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnBICCode = MyBase.Columns("BICCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnPaymentNo = MyBase.Columns("PaymentNo")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnUploadDate = MyBase.Columns("UploadDate")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqPaymentID = New Global.System.Data.DataColumn("qPaymentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentID)
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranID)
            Me.columnReferenceNo = New Global.System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNo)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnBeneficiaryID = New Global.System.Data.DataColumn("BeneficiaryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryID)
            Me.columnBeneficiaryName = New Global.System.Data.DataColumn("BeneficiaryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryName)
            Me.columnBeneficiaryBankAcc = New Global.System.Data.DataColumn("BeneficiaryBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryBankAcc)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnBICCode = New Global.System.Data.DataColumn("BICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBICCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnPaymentNo = New Global.System.Data.DataColumn("PaymentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentNo)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadDate)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPaymentID}, true))
            Me.columnqPaymentID.AllowDBNull = false
            Me.columnqPaymentID.Unique = true
            Me.columnqPaymentID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnqTranID.AllowDBNull = false
            Me.columnqTranID.MaxLength = 19
            Me.columnReferenceNo.AllowDBNull = false
            Me.columnReferenceNo.MaxLength = 20
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnBeneficiaryID.AllowDBNull = false
            Me.columnBeneficiaryID.MaxLength = 50
            Me.columnBeneficiaryName.AllowDBNull = false
            Me.columnBeneficiaryName.MaxLength = 300
            Me.columnBeneficiaryBankAcc.AllowDBNull = false
            Me.columnBeneficiaryBankAcc.MaxLength = 20
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnBICCode.AllowDBNull = false
            Me.columnBICCode.MaxLength = 30
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnAmount.AllowDBNull = false
            Me.columnPaymentType.AllowDBNull = false
            Me.columnPaymentType.MaxLength = 50
            Me.columnPaymentNo.AllowDBNull = false
            Me.columnPaymentNo.MaxLength = 200
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnUploadDate.AllowDBNull = false
            Me.columnPaymentDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOPaymentSettlementTrnRow() As BoDORDAVIOPaymentSettlementTrnRow
            Return CType(Me.NewRow,BoDORDAVIOPaymentSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOPaymentSettlementTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOPaymentSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoDORDAVIOPaymentSettlementTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPaymentSettlementTrnRowChanged(Me, New BoDORDAVIOPaymentSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPaymentSettlementTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoDORDAVIOPaymentSettlementTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPaymentSettlementTrnRowChanging(Me, New BoDORDAVIOPaymentSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPaymentSettlementTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoDORDAVIOPaymentSettlementTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPaymentSettlementTrnRowDeleted(Me, New BoDORDAVIOPaymentSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPaymentSettlementTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoDORDAVIOPaymentSettlementTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOPaymentSettlementTrnRowDeleting(Me, New BoDORDAVIOPaymentSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOPaymentSettlementTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoDORDAVIOPaymentSettlementTrnRow(ByVal row As BoDORDAVIOPaymentSettlementTrnRow)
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
            attribute2.FixedValue = "BoDORDAVIOPaymentSettlementTrnDataTable"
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
    Partial Public Class _AgentChargeCodeSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentChargeCodeSdfRow)
        
        Private columnqChargeCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnMaximum As Global.System.Data.DataColumn
        
        Private columnMinimum As Global.System.Data.DataColumn
        
        Private columnFixAmt1 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt1 As Global.System.Data.DataColumn
        
        Private columnChargeRate1 As Global.System.Data.DataColumn
        
        Private columnFixAmt2 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt2 As Global.System.Data.DataColumn
        
        Private columnChargeRate2 As Global.System.Data.DataColumn
        
        Private columnFixAmt3 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt3 As Global.System.Data.DataColumn
        
        Private columnChargeRate3 As Global.System.Data.DataColumn
        
        Private columnFixAmt4 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt4 As Global.System.Data.DataColumn
        
        Private columnChargeRate4 As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
    End Class
    
End Class
End Namespace
