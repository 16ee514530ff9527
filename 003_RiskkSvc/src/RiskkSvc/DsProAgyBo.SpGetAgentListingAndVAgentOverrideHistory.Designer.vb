Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetAgentListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetAgentListingRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetAgentListingRowDeleted As spGetAgentListingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspGetAgentListingRow(ByVal row As spGetAgentListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspGetAgentListingRow( _
                    ByVal qAgentCode As String,  _
                    ByVal AgentName As String,  _
                    ByVal qAgentComCategory As String,  _
                    ByVal qAgentType As String,  _
                    ByVal qAgencyCode As String,  _
                    ByVal AgencyName As String,  _
                    ByVal FUTMRegoDate As Date,  _
                    ByVal FUTMRenewalDate As Date,  _
                    ByVal FMUTM As String,  _
                    ByVal StartDate As Date,  _
                    ByVal Status As String,  _
                    ByVal IncorporationNo As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal Designation As String,  _
                    ByVal ICNumber As String,  _
                    ByVal Tel As String,  _
                    ByVal Mobile As String,  _
                    ByVal Email As String,  _
                    ByVal SecContactPerson As String,  _
                    ByVal SecDesignation As String,  _
                    ByVal SecICNumber As String,  _
                    ByVal SecMobile As String,  _
                    ByVal SecEmail As String,  _
                    ByVal Address As String,  _
                    ByVal MailAddress As String,  _
                    ByVal Recruiter As String,  _
                    ByVal Upline As String,  _
                    ByVal Rank As Integer,  _
                    ByVal TrailerFlag As Short,  _
                    ByVal BankAccount1 As String,  _
                    ByVal BankAccount2 As String,  _
                    ByVal GSTRegNo As String,  _
                    ByVal GSTRegDate As Date,  _
                    ByVal BaseRateOvr As Decimal,  _
                    ByVal CrSettlementLag As Integer,  _
                    ByVal SubAgentType As String,  _
                    ByVal qCompanyID As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As spGetAgentListingRow
            Dim rowspGetAgentListingRow As spGetAgentListingRow = CType(Me.NewRow,spGetAgentListingRow)
            Dim columnValuesArray() As Object = New Object() {qAgentCode, AgentName, qAgentComCategory, qAgentType, qAgencyCode, AgencyName, FUTMRegoDate, FUTMRenewalDate, FMUTM, StartDate, Status, IncorporationNo, ContactPerson, Designation, ICNumber, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecMobile, SecEmail, Address, MailAddress, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, BaseRateOvr, CrSettlementLag, SubAgentType, qCompanyID, KeyInBy, KeyInDate}
            rowspGetAgentListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetAgentListingRow)
            Return rowspGetAgentListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqAgentCode(ByVal qAgentCode As String) As spGetAgentListingRow
            Return CType(Me.Rows.Find(New Object() {qAgentCode}),spGetAgentListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetAgentListingDataTable = CType(MyBase.Clone,spGetAgentListingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetAgentListingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnqAgentType = MyBase.Columns("qAgentType")
            Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
            Me.columnAgencyName = MyBase.Columns("AgencyName")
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
            Me.columnBaseRateOvr = MyBase.Columns("BaseRateOvr")
            Me.columnCrSettlementLag = MyBase.Columns("CrSettlementLag")
            Me.columnSubAgentType = MyBase.Columns("SubAgentType")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnqAgentType = New Global.System.Data.DataColumn("qAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentType)
            Me.columnqAgencyCode = New Global.System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgencyCode)
            Me.columnAgencyName = New Global.System.Data.DataColumn("AgencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencyName)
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
            Me.columnBaseRateOvr = New Global.System.Data.DataColumn("BaseRateOvr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseRateOvr)
            Me.columnCrSettlementLag = New Global.System.Data.DataColumn("CrSettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrSettlementLag)
            Me.columnSubAgentType = New Global.System.Data.DataColumn("SubAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentType)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode}, true))
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.Unique = true
            Me.columnqAgentCode.MaxLength = 15
            Me.columnAgentName.AllowDBNull = false
            Me.columnAgentName.MaxLength = 50
            Me.columnqAgentComCategory.AllowDBNull = false
            Me.columnqAgentComCategory.MaxLength = 5
            Me.columnqAgentType.AllowDBNull = false
            Me.columnqAgentType.MaxLength = 9
            Me.columnqAgencyCode.AllowDBNull = false
            Me.columnqAgencyCode.MaxLength = 50
            Me.columnAgencyName.MaxLength = 200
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
            Me.columnBaseRateOvr.AllowDBNull = false
            Me.columnCrSettlementLag.AllowDBNull = false
            Me.columnSubAgentType.AllowDBNull = false
            Me.columnSubAgentType.MaxLength = 9
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspGetAgentListingRow() As spGetAgentListingRow
            Return CType(Me.NewRow,spGetAgentListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetAgentListingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetAgentListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetAgentListingRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowChanged(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetAgentListingRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowChanging(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetAgentListingRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowDeleted(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetAgentListingRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowDeleting(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespGetAgentListingRow(ByVal row As spGetAgentListingRow)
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
            attribute2.FixedValue = "spGetAgentListingDataTable"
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
    Partial Public Class v_AgentOverrideHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_AgentOverrideHistoryRow)
        
        Private columnAgentCode As Global.System.Data.DataColumn
        
        Private columnSubAgentCode As Global.System.Data.DataColumn
        
        Private columnCloseDate As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnAgentRank As Global.System.Data.DataColumn
        
        Private columnSubAgentRank As Global.System.Data.DataColumn
        
        Private columnSubAgentSales As Global.System.Data.DataColumn
        
        Private columnSubAgentComm As Global.System.Data.DataColumn
        
        Private columnOverrideRate As Global.System.Data.DataColumn
        
        Private columnOverrideComm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "v_AgentOverrideHistory"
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
        Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentCode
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
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
