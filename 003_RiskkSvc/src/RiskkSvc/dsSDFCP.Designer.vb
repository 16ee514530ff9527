Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsSDFCP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOCounterPartySdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartySdfRow)
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPName As Global.System.Data.DataColumn
        
        Private columnqCPType As Global.System.Data.DataColumn
        
        Private columnqCPGroup As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnqFinancialInst As Global.System.Data.DataColumn
        
        Private columnCPBankName As Global.System.Data.DataColumn
        
        Private columnCPBankAcc As Global.System.Data.DataColumn
        
        Private columnCPBankAdd As Global.System.Data.DataColumn
        
        Private columnDealer As Global.System.Data.DataColumn
        
        Private columnCPContactPerson As Global.System.Data.DataColumn
        
        Private columnCPAddress As Global.System.Data.DataColumn
        
        Private columnqCity As Global.System.Data.DataColumn
        
        Private columnCPPostCode As Global.System.Data.DataColumn
        
        Private columnqState As Global.System.Data.DataColumn
        
        Private columnqCountry As Global.System.Data.DataColumn
        
        Private columnCPEmail As Global.System.Data.DataColumn
        
        Private columnCPWebsite As Global.System.Data.DataColumn
        
        Private columnCPTel As Global.System.Data.DataColumn
        
        Private columnCPFax As Global.System.Data.DataColumn
        
        Private columnBICCode As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnAgency As Global.System.Data.DataColumn
        
        Private columnCommunicationMethod As Global.System.Data.DataColumn
        
        Private columnTradeAccount As Global.System.Data.DataColumn
        
        Private columnSwiftCode As Global.System.Data.DataColumn
        
        Private columnSwiftBankAccNo As Global.System.Data.DataColumn
        
        Private columnCPGSTNo As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDORDAVIOCounterPartySdfRowChanged As aaDORDAVIOCounterPartySdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDORDAVIOCounterPartySdfRowDeleting As aaDORDAVIOCounterPartySdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDORDAVIOCounterPartySdfRowDeleted As aaDORDAVIOCounterPartySdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOCounterPartySdfRow(ByVal row As aaDORDAVIOCounterPartySdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOCounterPartySdfRow( _
                    ByVal qCPCode As String,  _
                    ByVal CPName As String,  _
                    ByVal qCPType As Short,  _
                    ByVal qCPGroup As String,  _
                    ByVal Inactive As Short,  _
                    ByVal qFinancialInst As String,  _
                    ByVal CPBankName As String,  _
                    ByVal CPBankAcc As String,  _
                    ByVal CPBankAdd As String,  _
                    ByVal Dealer As String,  _
                    ByVal CPContactPerson As String,  _
                    ByVal CPAddress As String,  _
                    ByVal qCity As String,  _
                    ByVal CPPostCode As String,  _
                    ByVal qState As String,  _
                    ByVal qCountry As String,  _
                    ByVal CPEmail As String,  _
                    ByVal CPWebsite As String,  _
                    ByVal CPTel As String,  _
                    ByVal CPFax As String,  _
                    ByVal BICCode As String,  _
                    ByVal qRank As Double,  _
                    ByVal Agency As String,  _
                    ByVal CommunicationMethod As String,  _
                    ByVal TradeAccount As String,  _
                    ByVal SwiftCode As String,  _
                    ByVal SwiftBankAccNo As String,  _
                    ByVal CPGSTNo As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As aaDORDAVIOCounterPartySdfRow
            Dim rowaaDORDAVIOCounterPartySdfRow As aaDORDAVIOCounterPartySdfRow = CType(Me.NewRow,aaDORDAVIOCounterPartySdfRow)
            Dim columnValuesArray() As Object = New Object() {qCPCode, CPName, qCPType, qCPGroup, Inactive, qFinancialInst, CPBankName, CPBankAcc, CPBankAdd, Dealer, CPContactPerson, CPAddress, qCity, CPPostCode, qState, qCountry, CPEmail, CPWebsite, CPTel, CPFax, BICCode, qRank, Agency, CommunicationMethod, TradeAccount, SwiftCode, SwiftBankAccNo, CPGSTNo, KeyInDate, KeyInBy}
            rowaaDORDAVIOCounterPartySdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOCounterPartySdfRow)
            Return rowaaDORDAVIOCounterPartySdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqCPCode(ByVal qCPCode As String) As aaDORDAVIOCounterPartySdfRow
            Return CType(Me.Rows.Find(New Object() {qCPCode}),aaDORDAVIOCounterPartySdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOCounterPartySdfDataTable = CType(MyBase.Clone,aaDORDAVIOCounterPartySdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOCounterPartySdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnqCPType = MyBase.Columns("qCPType")
            Me.columnqCPGroup = MyBase.Columns("qCPGroup")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqFinancialInst = MyBase.Columns("qFinancialInst")
            Me.columnCPBankName = MyBase.Columns("CPBankName")
            Me.columnCPBankAcc = MyBase.Columns("CPBankAcc")
            Me.columnCPBankAdd = MyBase.Columns("CPBankAdd")
            Me.columnDealer = MyBase.Columns("Dealer")
            Me.columnCPContactPerson = MyBase.Columns("CPContactPerson")
            Me.columnCPAddress = MyBase.Columns("CPAddress")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnCPPostCode = MyBase.Columns("CPPostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnCPEmail = MyBase.Columns("CPEmail")
            Me.columnCPWebsite = MyBase.Columns("CPWebsite")
            Me.columnCPTel = MyBase.Columns("CPTel")
            Me.columnCPFax = MyBase.Columns("CPFax")
            Me.columnBICCode = MyBase.Columns("BICCode")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnAgency = MyBase.Columns("Agency")
            Me.columnCommunicationMethod = MyBase.Columns("CommunicationMethod")
            Me.columnTradeAccount = MyBase.Columns("TradeAccount")
            Me.columnSwiftCode = MyBase.Columns("SwiftCode")
            Me.columnSwiftBankAccNo = MyBase.Columns("SwiftBankAccNo")
            Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOCounterPartySdfRow() As aaDORDAVIOCounterPartySdfRow
            Return CType(Me.NewRow,aaDORDAVIOCounterPartySdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOCounterPartySdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOCounterPartySdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfRowChanged(Me, New aaDORDAVIOCounterPartySdfRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfRowChanging(Me, New aaDORDAVIOCounterPartySdfRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfRowDeleted(Me, New aaDORDAVIOCounterPartySdfRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOCounterPartySdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCounterPartySdfRowDeleting(Me, New aaDORDAVIOCounterPartySdfRowChangeEvent(CType(e.Row,aaDORDAVIOCounterPartySdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOCounterPartySdfRow(ByVal row As aaDORDAVIOCounterPartySdfRow)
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
            attribute2.FixedValue = "aaDORDAVIOCounterPartySdfDataTable"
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
    Partial Public Class aaDORDAVIOCounterPartySdfJoinTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartySdfJoinTypeRow)
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPName As Global.System.Data.DataColumn
        
        Private columnqCPType As Global.System.Data.DataColumn
        
        Private columnqCPGroup As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnqFinancialInst As Global.System.Data.DataColumn
        
        Private columnCPBankName As Global.System.Data.DataColumn
        
        Private columnCPBankAcc As Global.System.Data.DataColumn
        
        Private columnCPBankAdd As Global.System.Data.DataColumn
        
        Private columnDealer As Global.System.Data.DataColumn
        
        Private columnCPContactPerson As Global.System.Data.DataColumn
        
        Private columnCPAddress As Global.System.Data.DataColumn
        
        Private columnqCity As Global.System.Data.DataColumn
        
        Private columnCPPostCode As Global.System.Data.DataColumn
        
        Private columnqState As Global.System.Data.DataColumn
        
        Private columnqCountry As Global.System.Data.DataColumn
        
        Private columnCPEmail As Global.System.Data.DataColumn
        
        Private columnCPWebsite As Global.System.Data.DataColumn
        
        Private columnCPTel As Global.System.Data.DataColumn
        
        Private columnCPFax As Global.System.Data.DataColumn
        
        Private columnBICCode As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnAgency As Global.System.Data.DataColumn
        
        Private columnCommunicationMethod As Global.System.Data.DataColumn
        
        Private columnTradeAccount As Global.System.Data.DataColumn
        
        Private columnSwiftCode As Global.System.Data.DataColumn
        
        Private columnSwiftBankAccNo As Global.System.Data.DataColumn
        
        Private columnCPGSTNo As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnCPTypeDesc As Global.System.Data.DataColumn
        
        Private columnInactiveDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOCounterPartySdfJoinType"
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
        
    End Class
    
End Class
End Namespace
