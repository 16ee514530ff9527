Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetCorpEvtSplitDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCorpEvtSplitDataRow)
        
        Private columnEventID As Global.System.Data.DataColumn
        
        Private columnSplitType As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnUFV As Global.System.Data.DataColumn
        
        Private columnSCGrossProceed As Global.System.Data.DataColumn
        
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnSCTaxDiv As Global.System.Data.DataColumn
        
        Private columnSCTEDiv As Global.System.Data.DataColumn
        
        Private columnSCTaxAmt As Global.System.Data.DataColumn
        
        Private columnSCOthCharges As Global.System.Data.DataColumn
        
        Private columnSCIncPur As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnFCTaxDiv As Global.System.Data.DataColumn
        
        Private columnFCTEDiv As Global.System.Data.DataColumn
        
        Private columnFCTaxAmt As Global.System.Data.DataColumn
        
        Private columnFCOthCharges As Global.System.Data.DataColumn
        
        Private columnFCIncPur As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnContractNote As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowChanging As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowChanged As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowDeleting As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowDeleted As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspGetCorpEvtSplitDataRow( _
                    ByVal EventID As String,  _
                    ByVal SplitType As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal UFV As Decimal,  _
                    ByVal SCGrossProceed As Decimal,  _
                    ByVal SCNetProceed As Decimal,  _
                    ByVal SCTaxDiv As Decimal,  _
                    ByVal SCTEDiv As Decimal,  _
                    ByVal SCTaxAmt As Decimal,  _
                    ByVal SCOthCharges As Decimal,  _
                    ByVal SCIncPur As Decimal,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal FCTaxDiv As Decimal,  _
                    ByVal FCTEDiv As Decimal,  _
                    ByVal FCTaxAmt As Decimal,  _
                    ByVal FCOthCharges As Decimal,  _
                    ByVal FCIncPur As Decimal,  _
                    ByVal Remarks As String,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal ContractNote As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal StockName As String) As spGetCorpEvtSplitDataRow
            Dim rowspGetCorpEvtSplitDataRow As spGetCorpEvtSplitDataRow = CType(Me.NewRow,spGetCorpEvtSplitDataRow)
            Dim columnValuesArray() As Object = New Object() {EventID, SplitType, qFundCode, qStockCode, qCPCode, UFV, SCGrossProceed, SCNetProceed, SCTaxDiv, SCTEDiv, SCTaxAmt, SCOthCharges, SCIncPur, ExchgRateSF, FCTaxDiv, FCTEDiv, FCTaxAmt, FCOthCharges, FCIncPur, Remarks, CostSC, CostFC, ContractNote, TradeDate, AccDate, PayDate, StockName}
            rowspGetCorpEvtSplitDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetCorpEvtSplitDataRow)
            Return rowspGetCorpEvtSplitDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetCorpEvtSplitDataDataTable = CType(MyBase.Clone,spGetCorpEvtSplitDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetCorpEvtSplitDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnSplitType = MyBase.Columns("SplitType")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnUFV = MyBase.Columns("UFV")
            Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
            Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            Me.columnSCTaxDiv = MyBase.Columns("SCTaxDiv")
            Me.columnSCTEDiv = MyBase.Columns("SCTEDiv")
            Me.columnSCTaxAmt = MyBase.Columns("SCTaxAmt")
            Me.columnSCOthCharges = MyBase.Columns("SCOthCharges")
            Me.columnSCIncPur = MyBase.Columns("SCIncPur")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnFCTaxDiv = MyBase.Columns("FCTaxDiv")
            Me.columnFCTEDiv = MyBase.Columns("FCTEDiv")
            Me.columnFCTaxAmt = MyBase.Columns("FCTaxAmt")
            Me.columnFCOthCharges = MyBase.Columns("FCOthCharges")
            Me.columnFCIncPur = MyBase.Columns("FCIncPur")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnContractNote = MyBase.Columns("ContractNote")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnSplitType = New Global.System.Data.DataColumn("SplitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitType)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnUFV = New Global.System.Data.DataColumn("UFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV)
            Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnSCTaxDiv = New Global.System.Data.DataColumn("SCTaxDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTaxDiv)
            Me.columnSCTEDiv = New Global.System.Data.DataColumn("SCTEDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTEDiv)
            Me.columnSCTaxAmt = New Global.System.Data.DataColumn("SCTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTaxAmt)
            Me.columnSCOthCharges = New Global.System.Data.DataColumn("SCOthCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCOthCharges)
            Me.columnSCIncPur = New Global.System.Data.DataColumn("SCIncPur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCIncPur)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnFCTaxDiv = New Global.System.Data.DataColumn("FCTaxDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTaxDiv)
            Me.columnFCTEDiv = New Global.System.Data.DataColumn("FCTEDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTEDiv)
            Me.columnFCTaxAmt = New Global.System.Data.DataColumn("FCTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTaxAmt)
            Me.columnFCOthCharges = New Global.System.Data.DataColumn("FCOthCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCOthCharges)
            Me.columnFCIncPur = New Global.System.Data.DataColumn("FCIncPur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCIncPur)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnEventID.MaxLength = 19
            Me.columnSplitType.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqCPCode.MaxLength = 20
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnContractNote.MaxLength = 20
            Me.columnStockName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspGetCorpEvtSplitDataRow() As spGetCorpEvtSplitDataRow
            Return CType(Me.NewRow,spGetCorpEvtSplitDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetCorpEvtSplitDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetCorpEvtSplitDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetCorpEvtSplitDataRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetCorpEvtSplitDataRowChanged(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetCorpEvtSplitDataRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetCorpEvtSplitDataRowChanging(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetCorpEvtSplitDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetCorpEvtSplitDataRowDeleted(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetCorpEvtSplitDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetCorpEvtSplitDataRowDeleting(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtBo = New DsProEqtBo()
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
            attribute2.FixedValue = "spGetCorpEvtSplitDataDataTable"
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
    Partial Public Class BoEqtEvtDecTmpDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDecTmpRow)
        
        Private columnqEvtID As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnExDate As Global.System.Data.DataColumn
        
        Private columnDeclareDate As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnFileDate As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtEvtDecTmp"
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
        Public ReadOnly Property qEvtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEvtID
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
        Public ReadOnly Property ExDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclareDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FileDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
