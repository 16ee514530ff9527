' Defines a typed DataSet with two typed tables: one holds payment transaction rows keyed by
' qInvNo, the other holds rate rows by country and effective date. The transaction table builds
' its columns, types, null rules, lengths and primary key in InitClass. InitVars re-reads the
' cached column fields by name whenever a table comes from Clone, so those fields never point at
' another table's columns. Row changes are passed to the base class first and then raised again as
' typed events. GetTypedTableSchema describes the table for XML serialization and adds the DataSet
' schema to a schema set at most once per identical schema.
Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAGSTPaymentTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTPaymentTrnRow)
        
        ''' <summary>
        ''' Cached column references used by the typed members; they stay Nothing until InitClass or
        ''' InitVars assigns them, and InitVars must run after any copy of the table so they refer
        ''' to that copy's own columns.
        ''' </summary>
        Private columnqInvNo As Global.System.Data.DataColumn
        
        Private columnOriginalInv As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqPaymentType As Global.System.Data.DataColumn
        
        Private columnqRecType As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnServAmt As Global.System.Data.DataColumn
        
        Private columnGSTAmt As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnTaxCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPGSTNo As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnEntryDate As Global.System.Data.DataColumn
        
        Private columnCancelDate As Global.System.Data.DataColumn
        
        Private columnUploadFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow* overrides below, always after the base
        ''' DataTable handling has run, so listeners to the untyped events see each change first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowChanging As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowChanged As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowDeleting As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowDeleted As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoAAAGSTPaymentTrnRow(ByVal row As BoAAAGSTPaymentTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoAAAGSTPaymentTrnRow(ByVal qInvNo As String, ByVal OriginalInv As String, ByVal qFundCode As String, ByVal parentBoAAAGSTPmtTypeSdfRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeSdf As BoAAAGSTPmtTypeSdfRow, ByVal parentBoAAAGSTPmtRecTypeSdfRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeSdf As BoAAAGSTPmtRecTypeSdfRow, ByVal PayDate As Date, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal, ByVal SettCurrency As String, ByVal TaxCode As String, ByVal qCPCode As String, ByVal CPGSTNo As String, ByVal Remarks As String, ByVal EntryDate As Date, ByVal CancelDate As Date, ByVal UploadFlag As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGSTPaymentTrnRow
            Dim rowBoAAAGSTPaymentTrnRow As BoAAAGSTPaymentTrnRow = CType(Me.NewRow,BoAAAGSTPaymentTrnRow)
            Dim columnValuesArray() As Object = New Object() {qInvNo, OriginalInv, qFundCode, Nothing, Nothing, PayDate, ServAmt, GSTAmt, SettCurrency, TaxCode, qCPCode, CPGSTNo, Remarks, EntryDate, CancelDate, UploadFlag, KeyInDate, KeyInBy}
            ' Takes the value of the parent row's first column. For example, a payment-type parent
            ' whose first column holds "CASH" puts "CASH" into qPaymentType. If a parent is
            ' Nothing, the slot keeps Nothing, the column is never set, and because it disallows
            ' DBNull the Rows.Add below then fails.
            If (Not (parentBoAAAGSTPmtTypeSdfRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeSdf) Is Nothing) Then
                columnValuesArray(3) = parentBoAAAGSTPmtTypeSdfRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeSdf(0)
            End If
            If (Not (parentBoAAAGSTPmtRecTypeSdfRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeSdf) Is Nothing) Then
                columnValuesArray(4) = parentBoAAAGSTPmtRecTypeSdfRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeSdf(0)
            End If
            ' Assigning ItemArray converts each value to its column type and applies the MaxLength
            ' limits while the row is still detached, so a bad value throws before the row is in
            ' the table.
            rowBoAAAGSTPaymentTrnRow.ItemArray = columnValuesArray
            ' The row joins the table only after all values are set, so the null and primary-key
            ' checks see the finished row.
            Me.Rows.Add(rowBoAAAGSTPaymentTrnRow)
            Return rowBoAAAGSTPaymentTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqInvNo(ByVal qInvNo As String) As BoAAAGSTPaymentTrnRow
            ' Rows.Find searches on the table's primary key, which InitClass sets to qInvNo
            ' through Constraint1. The result is Nothing when no row has that key. For example,
            ' FindByqInvNo("INV001") returns that row if one was added, otherwise Nothing.
            Return CType(Me.Rows.Find(New Object() {qInvNo}),BoAAAGSTPaymentTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a new instance made by CreateInstance, but that
            ' copy's cached column fields are still empty. InitVars binds them to the clone's own
            ' columns; without it, the typed members on the clone would read Nothing.
            Dim cln As BoAAAGSTPaymentTrnDataTable = CType(MyBase.Clone,BoAAAGSTPaymentTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this while cloning or copying, so those operations return this
            ' typed table and not a plain DataTable.
            Return New BoAAAGSTPaymentTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqInvNo = MyBase.Columns("qInvNo")
            Me.columnOriginalInv = MyBase.Columns("OriginalInv")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqPaymentType = MyBase.Columns("qPaymentType")
            Me.columnqRecType = MyBase.Columns("qRecType")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnServAmt = MyBase.Columns("ServAmt")
            Me.columnGSTAmt = MyBase.Columns("GSTAmt")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnEntryDate = MyBase.Columns("EntryDate")
            Me.columnCancelDate = MyBase.Columns("CancelDate")
            Me.columnUploadFlag = MyBase.Columns("UploadFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqInvNo = New Global.System.Data.DataColumn("qInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvNo)
            Me.columnOriginalInv = New Global.System.Data.DataColumn("OriginalInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalInv)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqPaymentType = New Global.System.Data.DataColumn("qPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentType)
            Me.columnqRecType = New Global.System.Data.DataColumn("qRecType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRecType)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnServAmt = New Global.System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServAmt)
            Me.columnGSTAmt = New Global.System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmt)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPGSTNo = New Global.System.Data.DataColumn("CPGSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPGSTNo)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnEntryDate = New Global.System.Data.DataColumn("EntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryDate)
            Me.columnCancelDate = New Global.System.Data.DataColumn("CancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDate)
            Me.columnUploadFlag = New Global.System.Data.DataColumn("UploadFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes Constraint1 the primary key on qInvNo, which both FindByqInvNo
            ' and the duplicate check in Rows.Add rely on. Setting AllowDBNull and Unique on the
            ' same column keeps the column's own flags in line with the constraint.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInvNo}, true))
            Me.columnqInvNo.AllowDBNull = false
            Me.columnqInvNo.Unique = true
            ' String lengths are checked when a value is set. For example, a 21-character qInvNo
            ' is rejected, and so is a 4-character SettCurrency, whose limit is 3.
            Me.columnqInvNo.MaxLength = 20
            Me.columnOriginalInv.AllowDBNull = false
            Me.columnOriginalInv.MaxLength = 20
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqPaymentType.AllowDBNull = false
            Me.columnqPaymentType.MaxLength = 5
            Me.columnqRecType.AllowDBNull = false
            Me.columnqRecType.MaxLength = 5
            ' Date, Decimal and Integer columns have no length limit, so the only rule kept on
            ' them is that they cannot be DBNull.
            Me.columnPayDate.AllowDBNull = false
            Me.columnServAmt.AllowDBNull = false
            Me.columnGSTAmt.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnTaxCode.AllowDBNull = false
            Me.columnTaxCode.MaxLength = 10
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPGSTNo.AllowDBNull = false
            Me.columnCPGSTNo.MaxLength = 50
            Me.columnRemarks.AllowDBNull = false
            ' Remarks has no practical length limit, which is Int32.MaxValue, but it still cannot
            ' be DBNull, so callers with no remark must store some non-null string.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnEntryDate.AllowDBNull = false
            Me.columnCancelDate.AllowDBNull = false
            Me.columnUploadFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoAAAGSTPaymentTrnRow() As BoAAAGSTPaymentTrnRow
            ' Returns a detached row that has this table's schema. It only enters Rows after a
            ' later call to AddBoAAAGSTPaymentTrnRow(row), and every column must be filled before
            ' that call or the add fails on the null rules.
            Return CType(Me.NewRow,BoAAAGSTPaymentTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow. Returning the typed row here is what makes the CType
            ' casts in NewBoAAAGSTPaymentTrnRow and AddBoAAAGSTPaymentTrnRow succeed.
            Return New BoAAAGSTPaymentTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type it holds, so arrays of rows it creates use the
            ' typed row class.
            Return GetType(BoAAAGSTPaymentTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so the untyped RowChanged event and internal bookkeeping
            ' finish before the typed event fires. The cast relies on every row in this table
            ' being the typed row class, which NewRowFromBuilder ensures.
            MyBase.OnRowChanged(e)
            RaiseEvent BoAAAGSTPaymentTrnRowChanged(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, so a handler that throws here stops the
            ' change.
            MyBase.OnRowChanging(e)
            RaiseEvent BoAAAGSTPaymentTrnRowChanging(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row has been marked deleted, so values read from it by a handler
            ' may need the Original version.
            MyBase.OnRowDeleted(e)
            RaiseEvent BoAAAGSTPaymentTrnRowDeleted(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, so the row's current values are still readable in a handler.
            MyBase.OnRowDeleting(e)
            RaiseEvent BoAAAGSTPaymentTrnRowDeleting(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoAAAGSTPaymentTrnRow(ByVal row As BoAAAGSTPaymentTrnRow)
            ' Rows.Remove deletes the row and accepts the deletion at once, so the row leaves the
            ' collection and is not kept as a pending deletion for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML type for this table: a sequence that accepts any number of elements
            ' from the XML Schema namespace, followed by exactly one element from the diffgram
            ' namespace. MaxOccurs is left at its default of 1. Two fixed attributes record the
            ' DataSet namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its serializable
            ' schema.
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
            attribute2.FixedValue = "BoAAAGSTPaymentTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's schema is added to xs unless an identical schema is already registered
            ' under the same target namespace. This avoids adding a duplicate when several tables
            ' of the same DataSet are described into one set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once into s1. Each existing schema with the
                    ' same target namespace is then written into s2 and compared with it byte by
                    ' byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write lets one stream be reused for every
                        ' existing schema without leftover bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so only streams of equal size are read. For
                        ' example, with two 500-byte streams that differ at byte 120, the loop
                        ' stops with s1.Position at 121, the test below fails, and the next schema
                        ' is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs has no schema for the namespace or when none of the
            ' registered schemas matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaAAAVATRateSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAVATRateSdfRow)
        
        ''' <summary>
        ''' Cached column references for the rate table; like the transaction table's fields, they
        ''' are Nothing until assigned.
        ''' </summary>
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
        Private columnGSTNo As Global.System.Data.DataColumn
        
        Private columnGSTRate As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnWithholdingTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' The table name is set before BeginInit, and InitClass runs between BeginInit and
            ' EndInit, so constraint and expression processing waits until all columns exist.
            MyBase.New
            Me.TableName = "aaAAAVATRateSdf"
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
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal and nothing is copied.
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
            ' The base constructor restores the table from the serialized data. InitClass is not
            ' called on this path, and InitVars runs afterwards.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRate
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
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
