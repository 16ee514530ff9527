Namespace RiskkSvc
Partial Public Class DsProDevBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAIRSCashFlowTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAIRSCashFlowTrnRow)
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnCashFlowNo As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columndtLCD As Global.System.Data.DataColumn
        
        Private columndtNCD As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnfFixRate As Global.System.Data.DataColumn
        
        Private columnfFloatRate As Global.System.Data.DataColumn
        
        Private columnmnCashFlow As Global.System.Data.DataColumn
        
        Private columnImpCashFlow As Global.System.Data.DataColumn
        
        Private columnValnCashFlow As Global.System.Data.DataColumn
        
        Private columniActiveFlag As Global.System.Data.DataColumn
        
        Private columndtGenerateOn As Global.System.Data.DataColumn
        
        Private columndtLastModified As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAIRSCashFlowTrnRow
            Get
                Return CType(Me.Rows(index),BoAAAIRSCashFlowTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAIRSCashFlowTrnRowChanging As BoAAAIRSCashFlowTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAIRSCashFlowTrnRowChanged As BoAAAIRSCashFlowTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAIRSCashFlowTrnRowDeleting As BoAAAIRSCashFlowTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAIRSCashFlowTrnRowDeleted As BoAAAIRSCashFlowTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoAAAIRSCashFlowTrnRow(ByVal row As BoAAAIRSCashFlowTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoAAAIRSCashFlowTrnRow( _
                    ByVal qMasterID As String,  _
                    ByVal qEventTrxID As String,  _
                    ByVal CashFlowNo As Integer,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal dtLCD As Date,  _
                    ByVal dtNCD As Date,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal fFixRate As Double,  _
                    ByVal fFloatRate As Double,  _
                    ByVal mnCashFlow As Decimal,  _
                    ByVal ImpCashFlow As Decimal,  _
                    ByVal ValnCashFlow As Decimal,  _
                    ByVal iActiveFlag As Integer,  _
                    ByVal dtGenerateOn As Date,  _
                    ByVal dtLastModified As Date,  _
                    ByVal KeyInBy As String) As BoAAAIRSCashFlowTrnRow
            Dim rowBoAAAIRSCashFlowTrnRow As BoAAAIRSCashFlowTrnRow = CType(Me.NewRow,BoAAAIRSCashFlowTrnRow)
            Dim columnValuesArray() As Object = New Object() {qMasterID, qEventTrxID, CashFlowNo, qFundCode, qStockCode, dtLCD, dtNCD, UnitFaceValue, fFixRate, fFloatRate, mnCashFlow, ImpCashFlow, ValnCashFlow, iActiveFlag, dtGenerateOn, dtLastModified, KeyInBy}
            rowBoAAAIRSCashFlowTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAIRSCashFlowTrnRow)
            Return rowBoAAAIRSCashFlowTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqMasterIDCashFlowNo(ByVal qMasterID As String, ByVal CashFlowNo As Integer) As BoAAAIRSCashFlowTrnRow
            Return CType(Me.Rows.Find(New Object() {qMasterID, CashFlowNo}),BoAAAIRSCashFlowTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAIRSCashFlowTrnDataTable = CType(MyBase.Clone,BoAAAIRSCashFlowTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAIRSCashFlowTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnCashFlowNo = MyBase.Columns("CashFlowNo")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columndtLCD = MyBase.Columns("dtLCD")
            Me.columndtNCD = MyBase.Columns("dtNCD")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnfFixRate = MyBase.Columns("fFixRate")
            Me.columnfFloatRate = MyBase.Columns("fFloatRate")
            Me.columnmnCashFlow = MyBase.Columns("mnCashFlow")
            Me.columnImpCashFlow = MyBase.Columns("ImpCashFlow")
            Me.columnValnCashFlow = MyBase.Columns("ValnCashFlow")
            Me.columniActiveFlag = MyBase.Columns("iActiveFlag")
            Me.columndtGenerateOn = MyBase.Columns("dtGenerateOn")
            Me.columndtLastModified = MyBase.Columns("dtLastModified")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnCashFlowNo = New Global.System.Data.DataColumn("CashFlowNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlowNo)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columndtLCD = New Global.System.Data.DataColumn("dtLCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtLCD)
            Me.columndtNCD = New Global.System.Data.DataColumn("dtNCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtNCD)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnfFixRate = New Global.System.Data.DataColumn("fFixRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfFixRate)
            Me.columnfFloatRate = New Global.System.Data.DataColumn("fFloatRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfFloatRate)
            Me.columnmnCashFlow = New Global.System.Data.DataColumn("mnCashFlow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnCashFlow)
            Me.columnImpCashFlow = New Global.System.Data.DataColumn("ImpCashFlow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCashFlow)
            Me.columnValnCashFlow = New Global.System.Data.DataColumn("ValnCashFlow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValnCashFlow)
            Me.columniActiveFlag = New Global.System.Data.DataColumn("iActiveFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniActiveFlag)
            Me.columndtGenerateOn = New Global.System.Data.DataColumn("dtGenerateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtGenerateOn)
            Me.columndtLastModified = New Global.System.Data.DataColumn("dtLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtLastModified)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterID, Me.columnCashFlowNo}, true))
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 50
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnCashFlowNo.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columndtLCD.AllowDBNull = false
            Me.columndtNCD.AllowDBNull = false
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnfFixRate.AllowDBNull = false
            Me.columnfFloatRate.AllowDBNull = false
            Me.columnmnCashFlow.AllowDBNull = false
            Me.columnImpCashFlow.AllowDBNull = false
            Me.columnValnCashFlow.AllowDBNull = false
            Me.columniActiveFlag.AllowDBNull = false
            Me.columndtGenerateOn.AllowDBNull = false
            Me.columndtLastModified.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoAAAIRSCashFlowTrnRow() As BoAAAIRSCashFlowTrnRow
            Return CType(Me.NewRow,BoAAAIRSCashFlowTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAIRSCashFlowTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAIRSCashFlowTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAIRSCashFlowTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAIRSCashFlowTrnRowChanged(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAIRSCashFlowTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAIRSCashFlowTrnRowChanging(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAIRSCashFlowTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAIRSCashFlowTrnRowDeleted(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAIRSCashFlowTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAIRSCashFlowTrnRowDeleting(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoAAAIRSCashFlowTrnRow(ByVal row As BoAAAIRSCashFlowTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevBo = New DsProDevBo()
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
            attribute2.FixedValue = "BoAAAIRSCashFlowTrnDataTable"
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
    Partial Public Class sp_GetMstTrnDistinctByFundStockMasterIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetMstTrnDistinctByFundStockMasterIDRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetMstTrnDistinctByFundStockMasterID"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetMstTrnDistinctByFundStockMasterIDRow
            Get
                Return CType(Me.Rows(index),sp_GetMstTrnDistinctByFundStockMasterIDRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
