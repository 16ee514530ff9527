Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentSdfRow)
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqAgentComCategory As Global.System.Data.DataColumn
        
        Private columnqAgentType As Global.System.Data.DataColumn
        
        Private columnqAgencyCode As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnFUTMRegoDate As Global.System.Data.DataColumn
        
        Private columnFUTMRenewalDate As Global.System.Data.DataColumn
        
        Private columnFMUTM As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnIncorporationNo As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnDesignation As Global.System.Data.DataColumn
        
        Private columnICNumber As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnSecContactPerson As Global.System.Data.DataColumn
        
        Private columnSecDesignation As Global.System.Data.DataColumn
        
        Private columnSecICNumber As Global.System.Data.DataColumn
        
        Private columnSecTel As Global.System.Data.DataColumn
        
        Private columnSecMobile As Global.System.Data.DataColumn
        
        Private columnSecEmail As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnMailAddress As Global.System.Data.DataColumn
        
        Private columnRecruiter As Global.System.Data.DataColumn
        
        Private columnUpline As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnTrailerFlag As Global.System.Data.DataColumn
        
        Private columnBankAccount1 As Global.System.Data.DataColumn
        
        Private columnBankAccount2 As Global.System.Data.DataColumn
        
        Private columnGSTRegNo As Global.System.Data.DataColumn
        
        Private columnGSTRegDate As Global.System.Data.DataColumn
        
        Private columnCrSettlementLag As Global.System.Data.DataColumn
        
        Private columnSubAgentType As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnFXSource As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Public Event _AgentSdfRowChanging As _AgentSdfRowChangeEventHandler
        
        Public Event _AgentSdfRowChanged As _AgentSdfRowChangeEventHandler
        
        Public Event _AgentSdfRowDeleting As _AgentSdfRowChangeEventHandler
        
        Public Event _AgentSdfRowDeleted As _AgentSdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnqAgentType = MyBase.Columns("qAgentType")
            Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnFUTMRegoDate = MyBase.Columns("FUTMRegoDate")
            Me.columnFUTMRenewalDate = MyBase.Columns("FUTMRenewalDate")
            Me.columnFMUTM = MyBase.Columns("FMUTM")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnIncorporationNo = MyBase.Columns("IncorporationNo")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnDesignation = MyBase.Columns("Designation")
            Me.columnICNumber = MyBase.Columns("ICNumber")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnSecContactPerson = MyBase.Columns("SecContactPerson")
            Me.columnSecDesignation = MyBase.Columns("SecDesignation")
            Me.columnSecICNumber = MyBase.Columns("SecICNumber")
            Me.columnSecTel = MyBase.Columns("SecTel")
            Me.columnSecMobile = MyBase.Columns("SecMobile")
            Me.columnSecEmail = MyBase.Columns("SecEmail")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnMailAddress = MyBase.Columns("MailAddress")
            Me.columnRecruiter = MyBase.Columns("Recruiter")
            Me.columnUpline = MyBase.Columns("Upline")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnTrailerFlag = MyBase.Columns("TrailerFlag")
            Me.columnBankAccount1 = MyBase.Columns("BankAccount1")
            Me.columnBankAccount2 = MyBase.Columns("BankAccount2")
            Me.columnGSTRegNo = MyBase.Columns("GSTRegNo")
            Me.columnGSTRegDate = MyBase.Columns("GSTRegDate")
            Me.columnCrSettlementLag = MyBase.Columns("CrSettlementLag")
            Me.columnSubAgentType = MyBase.Columns("SubAgentType")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnqAgentType = New Global.System.Data.DataColumn("qAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentType)
            Me.columnqAgencyCode = New Global.System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgencyCode)
            Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnFUTMRegoDate = New Global.System.Data.DataColumn("FUTMRegoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUTMRegoDate)
            Me.columnFUTMRenewalDate = New Global.System.Data.DataColumn("FUTMRenewalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUTMRenewalDate)
            Me.columnFMUTM = New Global.System.Data.DataColumn("FMUTM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMUTM)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnIncorporationNo = New Global.System.Data.DataColumn("IncorporationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncorporationNo)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignation)
            Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnSecContactPerson = New Global.System.Data.DataColumn("SecContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecContactPerson)
            Me.columnSecDesignation = New Global.System.Data.DataColumn("SecDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecDesignation)
            Me.columnSecICNumber = New Global.System.Data.DataColumn("SecICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecICNumber)
            Me.columnSecTel = New Global.System.Data.DataColumn("SecTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecTel)
            Me.columnSecMobile = New Global.System.Data.DataColumn("SecMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecMobile)
            Me.columnSecEmail = New Global.System.Data.DataColumn("SecEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnMailAddress = New Global.System.Data.DataColumn("MailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailAddress)
            Me.columnRecruiter = New Global.System.Data.DataColumn("Recruiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecruiter)
            Me.columnUpline = New Global.System.Data.DataColumn("Upline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpline)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnTrailerFlag = New Global.System.Data.DataColumn("TrailerFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerFlag)
            Me.columnBankAccount1 = New Global.System.Data.DataColumn("BankAccount1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount1)
            Me.columnBankAccount2 = New Global.System.Data.DataColumn("BankAccount2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount2)
            Me.columnGSTRegNo = New Global.System.Data.DataColumn("GSTRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegNo)
            Me.columnGSTRegDate = New Global.System.Data.DataColumn("GSTRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegDate)
            Me.columnCrSettlementLag = New Global.System.Data.DataColumn("CrSettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrSettlementLag)
            Me.columnSubAgentType = New Global.System.Data.DataColumn("SubAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentType)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode}, true))
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.Unique = true
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqAgentComCategory.AllowDBNull = false
            Me.columnqAgentComCategory.MaxLength = 5
            Me.columnqAgentType.AllowDBNull = false
            Me.columnqAgentType.MaxLength = 9
            Me.columnqAgencyCode.AllowDBNull = false
            Me.columnqAgencyCode.MaxLength = 50
            Me.columnAgentName.AllowDBNull = false
            Me.columnAgentName.MaxLength = 50
            Me.columnFUTMRegoDate.AllowDBNull = false
            Me.columnFUTMRenewalDate.AllowDBNull = false
            Me.columnFMUTM.AllowDBNull = false
            Me.columnFMUTM.MaxLength = 20
            Me.columnStartDate.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 1
            Me.columnIncorporationNo.AllowDBNull = false
            Me.columnIncorporationNo.MaxLength = 20
            Me.columnContactPerson.AllowDBNull = false
            Me.columnContactPerson.MaxLength = 100
            Me.columnDesignation.AllowDBNull = false
            Me.columnDesignation.MaxLength = 100
            Me.columnICNumber.AllowDBNull = false
            Me.columnICNumber.MaxLength = 15
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 64
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 64
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 50
            Me.columnSecContactPerson.AllowDBNull = false
            Me.columnSecContactPerson.MaxLength = 100
            Me.columnSecDesignation.AllowDBNull = false
            Me.columnSecDesignation.MaxLength = 100
            Me.columnSecICNumber.AllowDBNull = false
            Me.columnSecICNumber.MaxLength = 15
            Me.columnSecTel.AllowDBNull = false
            Me.columnSecTel.MaxLength = 64
            Me.columnSecMobile.AllowDBNull = false
            Me.columnSecMobile.MaxLength = 64
            Me.columnSecEmail.AllowDBNull = false
            Me.columnSecEmail.MaxLength = 50
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 150
            Me.columnMailAddress.AllowDBNull = false
            Me.columnMailAddress.MaxLength = 150
            Me.columnRecruiter.AllowDBNull = false
            Me.columnRecruiter.MaxLength = 15
            Me.columnUpline.AllowDBNull = false
            Me.columnUpline.MaxLength = 15
            Me.columnRank.AllowDBNull = false
            Me.columnTrailerFlag.AllowDBNull = false
            Me.columnBankAccount1.AllowDBNull = false
            Me.columnBankAccount1.MaxLength = 20
            Me.columnBankAccount2.AllowDBNull = false
            Me.columnBankAccount2.MaxLength = 20
            Me.columnGSTRegNo.AllowDBNull = false
            Me.columnGSTRegNo.MaxLength = 50
            Me.columnGSTRegDate.AllowDBNull = false
            Me.columnCrSettlementLag.AllowDBNull = false
            Me.columnSubAgentType.AllowDBNull = false
            Me.columnSubAgentType.MaxLength = 9
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnFXSource.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function New_AgentSdfRow() As _AgentSdfRow
            Return CType(Me.NewRow,_AgentSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _AgentSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AgentSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentSdfRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentSdfRowChanged(Me, New _AgentSdfRowChangeEvent(CType(e.Row,_AgentSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentSdfRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentSdfRowChanging(Me, New _AgentSdfRowChangeEvent(CType(e.Row,_AgentSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentSdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentSdfRowDeleted(Me, New _AgentSdfRowChangeEvent(CType(e.Row,_AgentSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentSdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentSdfRowDeleting(Me, New _AgentSdfRowChangeEvent(CType(e.Row,_AgentSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Remove_AgentSdfRow(ByVal row As _AgentSdfRow)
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
            attribute2.FixedValue = "_AgentSdfDataTable"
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
    Partial Public Class _AgentPaymentTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentPaymentTrnRow)
        
        Private columnqTranID As Global.System.Data.DataColumn
        
        Private columnqProcessDate As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnCloseDate As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnNetAmount As Global.System.Data.DataColumn
        
        Private columnPaymentDate As Global.System.Data.DataColumn
        
        Private columnReversalDate As Global.System.Data.DataColumn
        
        Private columnPaymentRef As Global.System.Data.DataColumn
        
        Private columnVoucherNo As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnqBankAccount As Global.System.Data.DataColumn
        
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Public Event _AgentPaymentTrnRowChanging As _AgentPaymentTrnRowChangeEventHandler
        
        Public Event _AgentPaymentTrnRowChanged As _AgentPaymentTrnRowChangeEventHandler
        
        Public Event _AgentPaymentTrnRowDeleting As _AgentPaymentTrnRowChangeEventHandler
        
        Public Event _AgentPaymentTrnRowDeleted As _AgentPaymentTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgentPaymentTrn"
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
        Public ReadOnly Property qTranIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProcessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAmount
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
        Public ReadOnly Property ReversalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReversalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReversalFlag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentPaymentTrnRow
            Get
                Return CType(Me.Rows(index),_AgentPaymentTrnRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
