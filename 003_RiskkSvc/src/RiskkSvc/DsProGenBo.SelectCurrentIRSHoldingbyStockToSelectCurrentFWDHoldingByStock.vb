Namespace RiskkSvc
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        
        ''' <summary>
        ''' Builds the whole column schema in one pass. Every column is added to Columns before the
        ''' constraint near the end is created, because a UniqueConstraint can only cover columns
        ''' that already belong to this table; adding the constraint first would throw. Column order
        ''' here is the order of Columns and of the ItemArray of every row, so code that reads or
        ''' fills rows by position depends on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row in XML
            ' rather than as an attribute; every column in this table uses the same mapping.
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            ' Date columns hold a DateTime, and DBNull when the column allows nulls; HistoryDate
            ' is one of the three primary key columns, so it can never be null.
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            ' qMasterID is a string key part; with qMasterFlag and HistoryDate it identifies a
            ' row, so two rows may share a qMasterID as long as the flag or the date differs.
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' Decimal columns keep exact base-ten values, while the Double columns further down
            ' are binary floating point; arithmetic that mixes the two needs an explicit
            ' conversion under Option Strict, and comparing a Decimal and a Double for equality
            ' can fail on values that look the same.
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            ' Status is a one-character string (see its MaxLength of 1 below), not a Char column,
            ' so it reads back as a String.
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            ' LCD and NCD are plain Date columns and, like the other date columns except the
            ' nullable ones, must be filled before a row can be added.
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            ' UTFlag is typed Short rather than Integer, so values outside -32768 to 32767 cannot
            ' be stored, and assigning an Integer to it needs a narrowing conversion.
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            ' Frequency and DayCountBasis get no AllowDBNull setting below, so unlike qMasterFlag
            ' they accept DBNull; readers must check for null before converting them to Integer.
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDayCountBasis = New Global.System.Data.DataColumn("DayCountBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnFixedRate = New Global.System.Data.DataColumn("FixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            ' ValCode, FloatIndex, SecFloatIndex and DerType are nullable strings that still carry
            ' a length limit; the limit only applies when a value is present.
            Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnFloatIndex = New Global.System.Data.DataColumn("FloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatIndex)
            Me.columnSecFixedRate = New Global.System.Data.DataColumn("SecFixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFixedRate)
            Me.columnSecFloatIndex = New Global.System.Data.DataColumn("SecFloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFloatIndex)
            ' SecondPrincipal is the only nullable Decimal column in this table; every other
            ' Decimal column is set to reject DBNull.
            Me.columnSecondPrincipal = New Global.System.Data.DataColumn("SecondPrincipal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            Me.columnDerType = New Global.System.Data.DataColumn("DerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerType)
            Me.columnSwapExRate = New Global.System.Data.DataColumn("SwapExRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwapExRate)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            ' The final argument True makes this constraint the table's primary key, so PrimaryKey
            ' becomes qMasterFlag, HistoryDate, qMasterID and Rows.Find works on that triple. With
            ' constraints enforced, adding a second row with flag 1, the same HistoryDate and
            ' qMasterID "A" throws a ConstraintException, while a row that differs only in
            ' HistoryDate is accepted.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            ' Primary key columns already reject nulls once the key is set, so these three
            ' explicit settings repeat that rule rather than add a new one.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            ' For the non-null columns, adding a row that still holds DBNull in any of them throws
            ' a NoNullAllowedException, so code that builds rows by hand must set all 28 such
            ' columns first.
            Me.columnParcelID.AllowDBNull = false
            ' Assigning a string longer than MaxLength to the column throws an ArgumentException
            ' rather than truncating; for example a 51-character ParcelID is rejected, while 50
            ' characters are stored.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 50
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' With a MaxLength of 1, Status can hold one character or be empty; a value such as
            ' "AB" is rejected at assignment.
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            ' ValueYTM and fRefPrice must be present on every row, while FixedRate, SecFixedRate
            ' and SwapExRate, the other Doubles that get no setting here, may be DBNull.
            Me.columnValueYTM.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            Me.columnValCode.MaxLength = 50
            Me.columnFloatIndex.MaxLength = 15
            Me.columnSecFloatIndex.MaxLength = 15
            ' DerType and StockCurrency both cap at three characters; StockCurrency additionally
            ' rejects DBNull, whereas DerType may be left null.
            Me.columnDerType.MaxLength = 3
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow() As pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow
            ' NewRow goes through the NewRowFromBuilder override below, so the cast to the typed
            ' row cannot fail. The returned row is detached: it has the table's schema and
            ' defaults but is not in Rows, and the null and key rules are only checked when it is
            ' added.
            Return CType(Me.NewRow,pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this whenever it needs a new row, both for NewRow and when
            ' rows are loaded, so every row this table holds is of the typed row class; the casts
            ' in the event overrides below rely on that.
            Return New pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base DataTable know the concrete row class, so row arrays it creates for
            ' this table use that type.
            Return GetType(pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so that handlers of the plain DataTable RowChanged event
            ' run before handlers of the typed event; the same order holds in the three overrides
            ' below.
            MyBase.OnRowChanged(e)
            ' e.Action passes on what happened to the row, such as Add, Change or Commit, so one
            ' handler can tell an insert from an edit.
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, so a handler that throws here stops the change;
            ' the row still shows its old values at this point.
            MyBase.OnRowChanging(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted fires the row's state is Deleted, so its current values can no
            ' longer be read; handlers need the Original version instead.
            MyBase.OnRowDeleted(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row is still readable, which makes it the place to capture
            ' values before they become inaccessible.
            MyBase.OnRowDeleting(e)
            RaiseEvent pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting(Me, New pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no deletion is recorded for a later update to the database; use the
            ' row's Delete method when that record is needed.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema; no data is read from it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of elements from the XML Schema namespace, from
            ' zero up to Decimal.MaxValue, which stands for unbounded; Lax means they are
            ' validated only if a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace,
            ' matching the diffgram form in which DataSet and DataTable content is written.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let the reader map the serialized
            ' content back to this DataSet namespace and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema is only added when xs has nothing for its target namespace, or when none
            ' of the schemas already filed under that namespace matches it byte for byte after
            ' both are written to streams.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once; each candidate is rewritten into
                    ' s2, which is cleared with SetLength(0) first so bytes from a longer previous
                    ' candidate do not remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first test; only then are the two streams
                        ' rewound and compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop ends at the first differing byte or at the end of s1; the
                            ' body is empty because all the work happens in the two ReadByte calls
                            ' of the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan reached the end of s1 the schema counts as already
                            ' present, so the method returns without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try,
                    ' including the early Return and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found; repeated calls for several tables of the
            ' same DataSet each run the check, so the DataSet schema ends up in xs once when the
            ' byte comparison matches.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRow)
        
        ''' <summary>
        ''' These private fields hold the table's column objects; the ...Column properties below
        ''' return them as stored, so they are Nothing until the constructor's InitClass call, or
        ''' InitVars after deserialization, has run.
        ''' </summary>
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnMarketValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnDevCostFC As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnBookValue1Int As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnRefMarketValueFC As Global.System.Data.DataColumn
        
        Private columnLastMarketValue As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
        
        Private columnDRGainsStock As Global.System.Data.DataColumn
        
        Private columnCRGainsStock As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnDRGainsExchg As Global.System.Data.DataColumn
        
        Private columnCRGainsExchg As Global.System.Data.DataColumn
        
        Private columnTIncome As Global.System.Data.DataColumn
        
        Private columnTRealisedGain As Global.System.Data.DataColumn
        
        Private columnTRealisedGainFX As Global.System.Data.DataColumn
        
        Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
        
        Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnValGains As Global.System.Data.DataColumn
        
        Private columnCheckValReturn As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnValueYTM As Global.System.Data.DataColumn
        
        Private columnAccruedInterest As Global.System.Data.DataColumn
        
        Private columnDRAccruedInt As Global.System.Data.DataColumn
        
        Private columnCRAccruedInt As Global.System.Data.DataColumn
        
        Private columnAmortAccreation As Global.System.Data.DataColumn
        
        Private columnDRAmortAccre As Global.System.Data.DataColumn
        
        Private columnCRAmortAccre As Global.System.Data.DataColumn
        
        Private columnDiminution As Global.System.Data.DataColumn
        
        Private columnDRDiminution As Global.System.Data.DataColumn
        
        Private columnCRDiminution As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnBndCalc_c As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
        Private columnExPreAcq As Global.System.Data.DataColumn
        
        Private columnExPreAcqSC As Global.System.Data.DataColumn
        
        Private columnPreAcqSC As Global.System.Data.DataColumn
        
        Private columnTestValue As Global.System.Data.DataColumn
        
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        Private columniMultiEvtFlag As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columnfRefPrice As Global.System.Data.DataColumn
        
        Private columniDelta As Global.System.Data.DataColumn
        
        Private columnValFlag As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnMaturityProfit As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnWSPrice As Global.System.Data.DataColumn
        
        Private columnValCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ContractNote is the last column field declared; the declaration order of these fields
        ''' does not set the order of Columns, which comes from the order in which columns are
        ''' added.
        ''' </summary>
        Private columnContractNote As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' The parameterless base constructor leaves the table with no columns, so everything
            ' the typed table provides comes from the InitClass call below.
            MyBase.New
            ' The name must be set here because a DataSet looks tables up by TableName and XML
            ' serialization writes it as the element name for each row.
            Me.TableName = "pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock"
            ' BeginInit and EndInit bracket the schema setup so the table is in its initializing
            ' state while InitClass adds columns and constraints, and EndInit finishes that setup
            ' once all of them exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor builds no columns; it only copies table-level settings, so a caller
            ' that needs the schema must get it some other way.
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is dereferenced here and below, so the source table must belong to a
            ' DataSet; a detached table raises a NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Copied only when the source differs from its DataSet; when they match the
                ' property is left alone and this table keeps the value it takes from whatever
                ' DataSet it joins.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names via ToString, so "en-US" against "en-GB" counts
            ' as different and is copied, while two culture objects with the same name count as
            ' equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since neither is inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base serialization constructor restores the columns, constraints and rows from
            ' info, so InitClass must not run here; adding the same column names again would throw
            ' a DuplicateNameException. InitVars is called instead to point the column fields at
            ' the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the DataColumn object itself, which lets callers index
        ''' rows, build sort or filter expressions, or read column settings without a lookup by name
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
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
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                ' ParcelID is declared after qStockCode in this table, while in the other table it
                ' comes third; code must not assume the two tables share column positions.
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
            Get
                ' DevCostFC has no counterpart column in the other table, so logic shared between
                ' the two tables cannot rely on it.
                Return Me.columnDevCostFC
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
        Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are separate from the base DataTable events of the same kind;
        ''' subscribing to RowChanging on the base class does not attach a handler here, and
        ''' handlers here receive the typed event arguments rather than DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowChanging As pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowChanged As pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted pair mirrors the Changing and Changed pair, so a handler that
        ''' needs the row's values must use Deleting, before the row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowDeleting As pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted As pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
