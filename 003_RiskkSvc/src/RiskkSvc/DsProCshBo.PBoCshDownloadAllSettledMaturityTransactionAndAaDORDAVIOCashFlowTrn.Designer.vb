Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProCshBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoCshDownloadAllSettledMaturityTransactionDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoCshDownloadAllSettledMaturityTransactionRow)
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnSettleID As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnTranIncome As Global.System.Data.DataColumn
        
        Private columnTranYTM As Global.System.Data.DataColumn
        
        Private columnCshRollOverFlag As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCustodianFeeFC As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnPaymentEntity As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnSettFlag As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoCshDownloadAllSettledMaturityTransactionRowChanging As pBoCshDownloadAllSettledMaturityTransactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoCshDownloadAllSettledMaturityTransactionRowChanged As pBoCshDownloadAllSettledMaturityTransactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoCshDownloadAllSettledMaturityTransactionRowDeleting As pBoCshDownloadAllSettledMaturityTransactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoCshDownloadAllSettledMaturityTransactionRowDeleted As pBoCshDownloadAllSettledMaturityTransactionRowChangeEventHandler
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoCshDownloadAllSettledMaturityTransactionRow
            Get
                Return CType(Me.Rows(index),pBoCshDownloadAllSettledMaturityTransactionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoCshDownloadAllSettledMaturityTransactionRow(ByVal row As pBoCshDownloadAllSettledMaturityTransactionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoCshDownloadAllSettledMaturityTransactionRow( _
                    ByVal qEventTrxID As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal qFundCode As String,  _
                    ByVal SettleID As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal qStockCode As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal TranIncome As Decimal,  _
                    ByVal TranYTM As Double,  _
                    ByVal CshRollOverFlag As Integer,  _
                    ByVal CustodianCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal CustodianFeeFC As Decimal,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal PaymentEntity As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal SettFlag As Short,  _
                    ByVal SettleGroup As String) As pBoCshDownloadAllSettledMaturityTransactionRow
            Dim rowpBoCshDownloadAllSettledMaturityTransactionRow As pBoCshDownloadAllSettledMaturityTransactionRow = CType(Me.NewRow,pBoCshDownloadAllSettledMaturityTransactionRow)
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, qFundCode, SettleID, TradeDate, qStockCode, UnitFaceValue, TranIncome, TranYTM, CshRollOverFlag, CustodianCode, qCPCode, CustodianFeeFC, ExchgRateSF, PaymentEntity, qBankAccNo, SettFlag, SettleGroup}
            rowpBoCshDownloadAllSettledMaturityTransactionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoCshDownloadAllSettledMaturityTransactionRow)
            Return rowpBoCshDownloadAllSettledMaturityTransactionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pBoCshDownloadAllSettledMaturityTransactionRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pBoCshDownloadAllSettledMaturityTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoCshDownloadAllSettledMaturityTransactionDataTable = CType(MyBase.Clone,pBoCshDownloadAllSettledMaturityTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoCshDownloadAllSettledMaturityTransactionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnSettleID = MyBase.Columns("SettleID")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnTranIncome = MyBase.Columns("TranIncome")
            Me.columnTranYTM = MyBase.Columns("TranYTM")
            Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnSettFlag = MyBase.Columns("SettFlag")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleID)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnTranIncome = New Global.System.Data.DataColumn("TranIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranIncome)
            Me.columnTranYTM = New Global.System.Data.DataColumn("TranYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranYTM)
            Me.columnCshRollOverFlag = New Global.System.Data.DataColumn("CshRollOverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshRollOverFlag)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCustodianFeeFC = New Global.System.Data.DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeFC)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntity)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettFlag)
            Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnSettleID.AllowDBNull = false
            Me.columnSettleID.MaxLength = 19
            Me.columnTradeDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnTranIncome.AllowDBNull = false
            Me.columnTranYTM.AllowDBNull = false
            Me.columnCshRollOverFlag.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCustodianFeeFC.AllowDBNull = false
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnSettFlag.AllowDBNull = false
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoCshDownloadAllSettledMaturityTransactionRow() As pBoCshDownloadAllSettledMaturityTransactionRow
            Return CType(Me.NewRow,pBoCshDownloadAllSettledMaturityTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoCshDownloadAllSettledMaturityTransactionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoCshDownloadAllSettledMaturityTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pBoCshDownloadAllSettledMaturityTransactionRowChanged(Me, New pBoCshDownloadAllSettledMaturityTransactionRowChangeEvent(CType(e.Row,pBoCshDownloadAllSettledMaturityTransactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pBoCshDownloadAllSettledMaturityTransactionRowChanging(Me, New pBoCshDownloadAllSettledMaturityTransactionRowChangeEvent(CType(e.Row,pBoCshDownloadAllSettledMaturityTransactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pBoCshDownloadAllSettledMaturityTransactionRowDeleted(Me, New pBoCshDownloadAllSettledMaturityTransactionRowChangeEvent(CType(e.Row,pBoCshDownloadAllSettledMaturityTransactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pBoCshDownloadAllSettledMaturityTransactionRowDeleting(Me, New pBoCshDownloadAllSettledMaturityTransactionRowChangeEvent(CType(e.Row,pBoCshDownloadAllSettledMaturityTransactionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepBoCshDownloadAllSettledMaturityTransactionRow(ByVal row As pBoCshDownloadAllSettledMaturityTransactionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshBo = New DsProCshBo()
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
            attribute2.FixedValue = "pBoCshDownloadAllSettledMaturityTransactionDataTable"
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
    Partial Public Class aaDORDAVIOCashFlowTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCashFlowTrnRow)
        
        Private columnqCshID As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnSetDate As Global.System.Data.DataColumn
        
        Private columnClearDate As Global.System.Data.DataColumn
        
        Private columnAmountFC As Global.System.Data.DataColumn
        
        Private columnAmountSC As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnNAVFlag As Global.System.Data.DataColumn
        
        Private columnqTranID As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnSettlementLegFlag As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnDetails As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOCashFlowTrn"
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
    End Class
    
End Class
End Namespace
