Namespace RiskkSvc
Partial Public Class dsSDFCP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOCounterPartySdfJoinTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartySdfJoinTypeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnqCPType = New Global.System.Data.DataColumn("qCPType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPType)
            Me.columnqCPGroup = New Global.System.Data.DataColumn("qCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPGroup)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqFinancialInst = New Global.System.Data.DataColumn("qFinancialInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFinancialInst)
            Me.columnCPBankName = New Global.System.Data.DataColumn("CPBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPBankName)
            Me.columnCPBankAcc = New Global.System.Data.DataColumn("CPBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPBankAcc)
            Me.columnCPBankAdd = New Global.System.Data.DataColumn("CPBankAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPBankAdd)
            Me.columnDealer = New Global.System.Data.DataColumn("Dealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealer)
            Me.columnCPContactPerson = New Global.System.Data.DataColumn("CPContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPContactPerson)
            Me.columnCPAddress = New Global.System.Data.DataColumn("CPAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnCPPostCode = New Global.System.Data.DataColumn("CPPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnCPEmail = New Global.System.Data.DataColumn("CPEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPEmail)
            Me.columnCPWebsite = New Global.System.Data.DataColumn("CPWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPWebsite)
            Me.columnCPTel = New Global.System.Data.DataColumn("CPTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTel)
            Me.columnCPFax = New Global.System.Data.DataColumn("CPFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPFax)
            Me.columnBICCode = New Global.System.Data.DataColumn("BICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBICCode)
            Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnAgency = New Global.System.Data.DataColumn("Agency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgency)
            Me.columnCommunicationMethod = New Global.System.Data.DataColumn("CommunicationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommunicationMethod)
            Me.columnTradeAccount = New Global.System.Data.DataColumn("TradeAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeAccount)
            Me.columnSwiftCode = New Global.System.Data.DataColumn("SwiftCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwiftCode)
            Me.columnSwiftBankAccNo = New Global.System.Data.DataColumn("SwiftBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwiftBankAccNo)
            Me.columnCPGSTNo = New Global.System.Data.DataColumn("CPGSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPGSTNo)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnCPTypeDesc = New Global.System.Data.DataColumn("CPTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTypeDesc)
            Me.columnInactiveDesc = New Global.System.Data.DataColumn("InactiveDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactiveDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCPCode}, true))
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.Unique = true
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.AllowDBNull = false
            Me.columnCPName.MaxLength = 150
            Me.columnqCPType.AllowDBNull = false
            Me.columnqCPGroup.AllowDBNull = false
            Me.columnqCPGroup.MaxLength = 15
            Me.columnInactive.AllowDBNull = false
            Me.columnqFinancialInst.AllowDBNull = false
            Me.columnqFinancialInst.MaxLength = 3
            Me.columnCPBankName.AllowDBNull = false
            Me.columnCPBankName.MaxLength = 50
            Me.columnCPBankAcc.AllowDBNull = false
            Me.columnCPBankAcc.MaxLength = 20
            Me.columnCPBankAdd.AllowDBNull = false
            Me.columnCPBankAdd.MaxLength = 150
            Me.columnDealer.AllowDBNull = false
            Me.columnDealer.MaxLength = 30
            Me.columnCPContactPerson.AllowDBNull = false
            Me.columnCPContactPerson.MaxLength = 250
            Me.columnCPAddress.AllowDBNull = false
            Me.columnCPAddress.MaxLength = 150
            Me.columnqCity.AllowDBNull = false
            Me.columnqCity.MaxLength = 5
            Me.columnCPPostCode.AllowDBNull = false
            Me.columnCPPostCode.MaxLength = 16
            Me.columnqState.AllowDBNull = false
            Me.columnqState.MaxLength = 5
            Me.columnqCountry.AllowDBNull = false
            Me.columnqCountry.MaxLength = 2
            Me.columnCPEmail.AllowDBNull = false
            Me.columnCPEmail.MaxLength = 255
            Me.columnCPWebsite.AllowDBNull = false
            Me.columnCPWebsite.MaxLength = 128
            Me.columnCPTel.AllowDBNull = false
            Me.columnCPTel.MaxLength = 64
            Me.columnCPFax.AllowDBNull = false
            Me.columnCPFax.MaxLength = 64
            Me.columnBICCode.AllowDBNull = false
            Me.columnBICCode.MaxLength = 30
            Me.columnqRank.AllowDBNull = false
            Me.columnAgency.AllowDBNull = false
            Me.columnAgency.MaxLength = 5
            Me.columnCommunicationMethod.AllowDBNull = false
            Me.columnCommunicationMethod.MaxLength = 50
            Me.columnTradeAccount.AllowDBNull = false
            Me.columnTradeAccount.MaxLength = 50
            Me.columnSwiftCode.AllowDBNull = false
            Me.columnSwiftCode.MaxLength = 15
            Me.columnSwiftBankAccNo.AllowDBNull = false
            Me.columnSwiftBankAccNo.MaxLength = 50
            Me.columnCPGSTNo.AllowDBNull = false
            Me.columnCPGSTNo.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnCPTypeDesc.MaxLength = 30
            Me.columnInactiveDesc.ReadOnly = true
            Me.columnInactiveDesc.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOCounterPartySdfJoinTypeRow() As aaDORDAVIOCounterPartySdfJoinTypeRow
            Return CType(Me.NewRow,aaDORDAVIOCounterPartySdfJoinTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOCounterPartySdfJoinTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOCounterPartySdfJoinTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfJoinTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfJoinTypeRowChanged(Me, New aaDORDAVIOCounterPartySdfJoinTypeRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfJoinTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfJoinTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfJoinTypeRowChanging(Me, New aaDORDAVIOCounterPartySdfJoinTypeRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfJoinTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfJoinTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfJoinTypeRowDeleted(Me, New aaDORDAVIOCounterPartySdfJoinTypeRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfJoinTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfJoinTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfJoinTypeRowDeleting(Me, New aaDORDAVIOCounterPartySdfJoinTypeRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfJoinTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOCounterPartySdfJoinTypeRow(ByVal row As aaDORDAVIOCounterPartySdfJoinTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFCP = New dsSDFCP()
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
            attribute2.FixedValue = "aaDORDAVIOCounterPartySdfJoinTypeDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCounterPartyGroupSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOCounterPartyGroupSdf As aaDORDAVIOCounterPartyGroupSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOCounterPartyGroupSdf = CType(Me.Table,aaDORDAVIOCounterPartyGroupSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPGroup() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.qCPGroupColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.qCPGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GroupDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.GroupDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.GroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyGroupSdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCounterPartyTypeSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOCounterPartyTypeSdf As aaDORDAVIOCounterPartyTypeSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOCounterPartyTypeSdf = CType(Me.Table,aaDORDAVIOCounterPartyTypeSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPType() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.qCPTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.qCPTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CPTypeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.CPTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.CPTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCounterPartyTypeSdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIONomineeSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIONomineeSdf As aaDORDAVIONomineeSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIONomineeSdf = CType(Me.Table,aaDORDAVIONomineeSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qNomineeCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONomineeSdf.qNomineeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONomineeSdf.qNomineeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomineeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONomineeSdf.NomineeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONomineeSdf.NomineeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIONomineeSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIONomineeSdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONomineeSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONomineeSdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOIssuerGrpSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOIssuerGrpSdf As aaDORDAVIOIssuerGrpSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOIssuerGrpSdf = CType(Me.Table,aaDORDAVIOIssuerGrpSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIssuerGrpCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssuerGrpSdf.qIssuerGrpCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssuerGrpSdf.qIssuerGrpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssuerGrpName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssuerGrpSdf.IssuerGrpNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssuerGrpSdf.IssuerGrpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rating() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssuerGrpSdf.RatingColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssuerGrpSdf.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssuerGrpSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssuerGrpSdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssuerGrpSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssuerGrpSdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOCounterPartySdfLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOCounterPartySdfLookUp As paaDORDAVIOCounterPartySdfLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOCounterPartySdfLookUp = CType(Me.Table,paaDORDAVIOCounterPartySdfLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOIssueSizeSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOIssueSizeSdf As aaDORDAVIOIssueSizeSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOIssueSizeSdf = CType(Me.Table,aaDORDAVIOIssueSizeSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssueSizeSdf.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssueSizeSdf.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssueSizeSdf.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssueSizeSdf.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssueSize() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOIssueSizeSdf.IssueSizeColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIssueSizeSdf.IssueSizeColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
