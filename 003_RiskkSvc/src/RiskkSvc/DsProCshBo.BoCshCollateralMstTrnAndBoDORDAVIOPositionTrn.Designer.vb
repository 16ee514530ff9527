Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProCshBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoCshCollateralMstTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoCshCollateralMstTrnRow)
        
        Private columnqColID As Global.System.Data.DataColumn
        
        Private columnqFacilityID As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnLastValueDate As Global.System.Data.DataColumn
        
        Private columnLastMarketValue As Global.System.Data.DataColumn
        
        Private columnReversalDate As Global.System.Data.DataColumn
        
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnReturnDate As Global.System.Data.DataColumn
        
        Private columnReturnBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoCshCollateralMstTrnRowChanging As BoCshCollateralMstTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoCshCollateralMstTrnRowChanged As BoCshCollateralMstTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoCshCollateralMstTrnRowDeleting As BoCshCollateralMstTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoCshCollateralMstTrnRowDeleted As BoCshCollateralMstTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoCshCollateralMstTrnRow(ByVal row As BoCshCollateralMstTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoCshCollateralMstTrnRow(ByVal qColID As String, ByVal qFacilityID As String, ByVal qMasterID As String, ByVal qStockCode As String, ByVal FaceValue As Decimal, ByVal TradeDate As Date, ByVal LastValueDate As Date, ByVal LastMarketValue As Decimal, ByVal ReversalDate As Date, ByVal ReversalFlag As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ReturnDate As Date, ByVal ReturnBy As String) As BoCshCollateralMstTrnRow
            Dim rowBoCshCollateralMstTrnRow As BoCshCollateralMstTrnRow = CType(Me.NewRow,BoCshCollateralMstTrnRow)
            Dim columnValuesArray() As Object = New Object() {qColID, qFacilityID, qMasterID, qStockCode, FaceValue, TradeDate, LastValueDate, LastMarketValue, ReversalDate, ReversalFlag, KeyInDate, KeyInBy, ReturnDate, ReturnBy}
            rowBoCshCollateralMstTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoCshCollateralMstTrnRow)
            Return rowBoCshCollateralMstTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqColID(ByVal qColID As String) As BoCshCollateralMstTrnRow
            Return CType(Me.Rows.Find(New Object() {qColID}),BoCshCollateralMstTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoCshCollateralMstTrnRow
            Get
                Return CType(Me.Rows(index),BoCshCollateralMstTrnRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoCshCollateralMstTrnDataTable = CType(MyBase.Clone,BoCshCollateralMstTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoCshCollateralMstTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqColID = MyBase.Columns("qColID")
            Me.columnqFacilityID = MyBase.Columns("qFacilityID")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnLastValueDate = MyBase.Columns("LastValueDate")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnReversalDate = MyBase.Columns("ReversalDate")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnReturnDate = MyBase.Columns("ReturnDate")
            Me.columnReturnBy = MyBase.Columns("ReturnBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqColID = New Global.System.Data.DataColumn("qColID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqColID)
            Me.columnqFacilityID = New Global.System.Data.DataColumn("qFacilityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFacilityID)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnLastValueDate = New Global.System.Data.DataColumn("LastValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValueDate)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnReversalDate = New Global.System.Data.DataColumn("ReversalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalDate)
            Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnReturnDate = New Global.System.Data.DataColumn("ReturnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnDate)
            Me.columnReturnBy = New Global.System.Data.DataColumn("ReturnBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqColID}, true))
            Me.columnqColID.AllowDBNull = false
            Me.columnqColID.Unique = true
            Me.columnqColID.MaxLength = 26
            Me.columnqFacilityID.AllowDBNull = false
            Me.columnqFacilityID.MaxLength = 26
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnFaceValue.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnLastValueDate.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnReversalDate.AllowDBNull = false
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnReturnDate.AllowDBNull = false
            Me.columnReturnBy.AllowDBNull = false
            Me.columnReturnBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoCshCollateralMstTrnRow() As BoCshCollateralMstTrnRow
            Return CType(Me.NewRow,BoCshCollateralMstTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoCshCollateralMstTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoCshCollateralMstTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoCshCollateralMstTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoCshCollateralMstTrnRowChanged(Me, New BoCshCollateralMstTrnRowChangeEvent(CType(e.Row,BoCshCollateralMstTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoCshCollateralMstTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoCshCollateralMstTrnRowChanging(Me, New BoCshCollateralMstTrnRowChangeEvent(CType(e.Row,BoCshCollateralMstTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoCshCollateralMstTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoCshCollateralMstTrnRowDeleted(Me, New BoCshCollateralMstTrnRowChangeEvent(CType(e.Row,BoCshCollateralMstTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoCshCollateralMstTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoCshCollateralMstTrnRowDeleting(Me, New BoCshCollateralMstTrnRowChangeEvent(CType(e.Row,BoCshCollateralMstTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoCshCollateralMstTrnRow(ByVal row As BoCshCollateralMstTrnRow)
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
            attribute2.FixedValue = "BoCshCollateralMstTrnDataTable"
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
    Partial Public Class BoDORDAVIOPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPositionTrnRow)
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnSettleID As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        Private columnqVoucherID As Global.System.Data.DataColumn
        
        Private columnMasterBuyID As Global.System.Data.DataColumn
        
        Private columnqTranMethod As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCDSAcc As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnRevDate As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnfTranRefPrice As Global.System.Data.DataColumn
        
        Private columnWSPrice As Global.System.Data.DataColumn
        
        Private columnWSYTM As Global.System.Data.DataColumn
        
        Private columnWSProfit As Global.System.Data.DataColumn
        
        Private columnWSSettledValue As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnPaymentEntity As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnContractNote As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnTranYTM As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCummFV As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnCummCost As Global.System.Data.DataColumn
        
        Private columnSCGrossProceed As Global.System.Data.DataColumn
        
        Private columnTranSCControl As Global.System.Data.DataColumn
        
        Private columnAccSCControl As Global.System.Data.DataColumn
        
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnAccSCNetProceed As Global.System.Data.DataColumn
        
        Private columnTranProceed As Global.System.Data.DataColumn
        
        Private columnAccProceed As Global.System.Data.DataColumn
        
        Private columnTranBuyCapital As Global.System.Data.DataColumn
        
        Private columnAccCapital As Global.System.Data.DataColumn
        
        Private columnTranIncome As Global.System.Data.DataColumn
        
        Private columnAccTI As Global.System.Data.DataColumn
        
        Private columnTranGains As Global.System.Data.DataColumn
        
        Private columnAccGain As Global.System.Data.DataColumn
        
        Private columnTranAmortAccre As Global.System.Data.DataColumn
        
        Private columnAccAmortAccre As Global.System.Data.DataColumn
        
        Private columnTranPreAcq As Global.System.Data.DataColumn
        
        Private columnAccPreAcq As Global.System.Data.DataColumn
        
        Private columnTranExpenses As Global.System.Data.DataColumn
        
        Private columnAccExpenses As Global.System.Data.DataColumn
        
        Private columnTranFXGnL As Global.System.Data.DataColumn
        
        Private columnAccFXGnL As Global.System.Data.DataColumn
        
        Private columnMarriedDeal As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnClearingFee As Global.System.Data.DataColumn
        
        Private columnStampDuty As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnCustodianFeeCC As Global.System.Data.DataColumn
        
        Private columnCustodianFeeFC As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnCustDebitGL As Global.System.Data.DataColumn
        
        Private columnCustCreditGL As Global.System.Data.DataColumn
        
        Private columnCustSettleID As Global.System.Data.DataColumn
        
        Private columnCustCurrency As Global.System.Data.DataColumn
        
        Private columnSettFlag As Global.System.Data.DataColumn
        
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        Private columnTrialBalanceRef As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqEvtDeclareID As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnCapProcDate As Global.System.Data.DataColumn
        
        Private columnProcessDate As Global.System.Data.DataColumn
        
        Private columnCrossTrade As Global.System.Data.DataColumn
        
        Private columnContraTrade As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnCshRollOverFlag As Global.System.Data.DataColumn
        
        Private columnShortSellStatus As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnAmortYTM As Global.System.Data.DataColumn
        
        Private columnBaseMasterUnits As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
        Private columnVATF As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnTransactionLevy As Global.System.Data.DataColumn
        
        Private columnCshTrnAccruedValuation As Global.System.Data.DataColumn
        
        Private columnParcelAveFlag As Global.System.Data.DataColumn
        
        Private columnZeroRatePriceOK As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOPositionTrn"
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
