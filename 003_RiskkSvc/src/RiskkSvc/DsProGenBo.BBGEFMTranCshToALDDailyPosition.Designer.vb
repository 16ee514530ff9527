Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BBG_EFMTranCshDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BBG_EFMTranCshRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOPERATION_TYPE = MyBase.Columns("OPERATION_TYPE")
            Me.columnPP_NUMBER = MyBase.Columns("PP_NUMBER")
            Me.columnTICKER = MyBase.Columns("TICKER")
            Me.columnPROGRAM_TYPE = MyBase.Columns("PROGRAM_TYPE")
            Me.columnCOUPON = MyBase.Columns("COUPON")
            Me.columnMATURITY_DATE = MyBase.Columns("MATURITY_DATE")
            Me.columnCURRENCY = MyBase.Columns("CURRENCY")
            Me.columnSERIES = MyBase.Columns("SERIES")
            Me.columnPERM_RULE = MyBase.Columns("PERM_RULE")
            Me.columnCOUPON_FREQUENCY = MyBase.Columns("COUPON_FREQUENCY")
            Me.columnFIRST_COUPON_DATE = MyBase.Columns("FIRST_COUPON_DATE")
            Me.columnDELIVERY_TYPE = MyBase.Columns("DELIVERY_TYPE")
            Me.columnUSER_DEFINED_ID = MyBase.Columns("USER_DEFINED_ID")
            Me.columnSETTLE_TYPE = MyBase.Columns("SETTLE_TYPE")
            Me.columnCALC_TYPE = MyBase.Columns("CALC_TYPE")
            Me.columnDAY_TYPE = MyBase.Columns("DAY_TYPE")
            Me.columnANNOUNCE_DATE = MyBase.Columns("ANNOUNCE_DATE")
            Me.columnPAR_AMOUNT = MyBase.Columns("PAR_AMOUNT")
            Me.columnISSUE_DATE = MyBase.Columns("ISSUE_DATE")
            Me.columnMIN_PIECE = MyBase.Columns("MIN_PIECE")
            Me.columnFIRST_SETTLE_DATE = MyBase.Columns("FIRST_SETTLE_DATE")
            Me.columnMIN_INCREMENT = MyBase.Columns("MIN_INCREMENT")
            Me.columnISSUE_AMOUNT = MyBase.Columns("ISSUE_AMOUNT")
            Me.columnISSUE_PRICE = MyBase.Columns("ISSUE_PRICE")
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnSide = MyBase.Columns("Side")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnBroker = MyBase.Columns("Broker")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnTrade_Flat = MyBase.Columns("Trade_Flat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOPERATION_TYPE = New Global.System.Data.DataColumn("OPERATION_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERATION_TYPE)
            Me.columnPP_NUMBER = New Global.System.Data.DataColumn("PP_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_NUMBER)
            Me.columnTICKER = New Global.System.Data.DataColumn("TICKER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTICKER)
            Me.columnPROGRAM_TYPE = New Global.System.Data.DataColumn("PROGRAM_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGRAM_TYPE)
            Me.columnCOUPON = New Global.System.Data.DataColumn("COUPON", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUPON)
            Me.columnMATURITY_DATE = New Global.System.Data.DataColumn("MATURITY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATURITY_DATE)
            Me.columnCURRENCY = New Global.System.Data.DataColumn("CURRENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY)
            Me.columnSERIES = New Global.System.Data.DataColumn("SERIES", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIES)
            Me.columnPERM_RULE = New Global.System.Data.DataColumn("PERM_RULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERM_RULE)
            Me.columnCOUPON_FREQUENCY = New Global.System.Data.DataColumn("COUPON_FREQUENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUPON_FREQUENCY)
            Me.columnFIRST_COUPON_DATE = New Global.System.Data.DataColumn("FIRST_COUPON_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_COUPON_DATE)
            Me.columnDELIVERY_TYPE = New Global.System.Data.DataColumn("DELIVERY_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVERY_TYPE)
            Me.columnUSER_DEFINED_ID = New Global.System.Data.DataColumn("USER_DEFINED_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_DEFINED_ID)
            Me.columnSETTLE_TYPE = New Global.System.Data.DataColumn("SETTLE_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLE_TYPE)
            Me.columnCALC_TYPE = New Global.System.Data.DataColumn("CALC_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_TYPE)
            Me.columnDAY_TYPE = New Global.System.Data.DataColumn("DAY_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_TYPE)
            Me.columnANNOUNCE_DATE = New Global.System.Data.DataColumn("ANNOUNCE_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNOUNCE_DATE)
            Me.columnPAR_AMOUNT = New Global.System.Data.DataColumn("PAR_AMOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAR_AMOUNT)
            Me.columnISSUE_DATE = New Global.System.Data.DataColumn("ISSUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_DATE)
            Me.columnMIN_PIECE = New Global.System.Data.DataColumn("MIN_PIECE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_PIECE)
            Me.columnFIRST_SETTLE_DATE = New Global.System.Data.DataColumn("FIRST_SETTLE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_SETTLE_DATE)
            Me.columnMIN_INCREMENT = New Global.System.Data.DataColumn("MIN_INCREMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_INCREMENT)
            Me.columnISSUE_AMOUNT = New Global.System.Data.DataColumn("ISSUE_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_AMOUNT)
            Me.columnISSUE_PRICE = New Global.System.Data.DataColumn("ISSUE_PRICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_PRICE)
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnSide = New Global.System.Data.DataColumn("Side", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSide)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnBroker = New Global.System.Data.DataColumn("Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnTrade_Flat = New Global.System.Data.DataColumn("Trade_Flat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Flat)
            Me.columnOPERATION_TYPE.ReadOnly = true
            Me.columnOPERATION_TYPE.MaxLength = 3
            Me.columnPP_NUMBER.ReadOnly = true
            Me.columnPP_NUMBER.MaxLength = 1
            Me.columnTICKER.MaxLength = 50
            Me.columnPROGRAM_TYPE.ReadOnly = true
            Me.columnPROGRAM_TYPE.MaxLength = 3
            Me.columnCOUPON.ReadOnly = true
            Me.columnMATURITY_DATE.AllowDBNull = false
            Me.columnCURRENCY.ReadOnly = true
            Me.columnCURRENCY.MaxLength = 3
            Me.columnSERIES.ReadOnly = true
            Me.columnPERM_RULE.ReadOnly = true
            Me.columnPERM_RULE.MaxLength = 4
            Me.columnCOUPON_FREQUENCY.ReadOnly = true
            Me.columnCOUPON_FREQUENCY.MaxLength = 1
            Me.columnFIRST_COUPON_DATE.ReadOnly = true
            Me.columnFIRST_COUPON_DATE.MaxLength = 1
            Me.columnDELIVERY_TYPE.ReadOnly = true
            Me.columnDELIVERY_TYPE.MaxLength = 1
            Me.columnUSER_DEFINED_ID.ReadOnly = true
            Me.columnUSER_DEFINED_ID.MaxLength = 1
            Me.columnSETTLE_TYPE.ReadOnly = true
            Me.columnCALC_TYPE.ReadOnly = true
            Me.columnDAY_TYPE.ReadOnly = true
            Me.columnANNOUNCE_DATE.ReadOnly = true
            Me.columnANNOUNCE_DATE.MaxLength = 1
            Me.columnPAR_AMOUNT.ReadOnly = true
            Me.columnISSUE_DATE.AllowDBNull = false
            Me.columnMIN_PIECE.ReadOnly = true
            Me.columnMIN_PIECE.MaxLength = 1
            Me.columnFIRST_SETTLE_DATE.AllowDBNull = false
            Me.columnMIN_INCREMENT.ReadOnly = true
            Me.columnMIN_INCREMENT.MaxLength = 1
            Me.columnISSUE_AMOUNT.ReadOnly = true
            Me.columnISSUE_AMOUNT.MaxLength = 1
            Me.columnISSUE_PRICE.ReadOnly = true
            Me.columnISSUE_PRICE.MaxLength = 1
            Me.columnSecurity.ReadOnly = true
            Me.columnSecurity.MaxLength = 1
            Me.columnSide.ReadOnly = true
            Me.columnSide.MaxLength = 1
            Me.columnQuantity.AllowDBNull = false
            Me.columnAccount.ReadOnly = true
            Me.columnAccount.MaxLength = 50
            Me.columnBroker.ReadOnly = true
            Me.columnBroker.MaxLength = 7
            Me.columnPrice.ReadOnly = true
            Me.columnTrade_Flat.ReadOnly = true
            Me.columnTrade_Flat.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_BBG_EFMTranCshRow() As sp_BBG_EFMTranCshRow
            Return CType(Me.NewRow,sp_BBG_EFMTranCshRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_BBG_EFMTranCshRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BBG_EFMTranCshRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_BBG_EFMTranCshRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_EFMTranCshRowChanged(Me, New sp_BBG_EFMTranCshRowChangeEvent(CType(e.Row,sp_BBG_EFMTranCshRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BBG_EFMTranCshRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_EFMTranCshRowChanging(Me, New sp_BBG_EFMTranCshRowChangeEvent(CType(e.Row,sp_BBG_EFMTranCshRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BBG_EFMTranCshRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_EFMTranCshRowDeleted(Me, New sp_BBG_EFMTranCshRowChangeEvent(CType(e.Row,sp_BBG_EFMTranCshRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BBG_EFMTranCshRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_EFMTranCshRowDeleting(Me, New sp_BBG_EFMTranCshRowChangeEvent(CType(e.Row,sp_BBG_EFMTranCshRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_BBG_EFMTranCshRow(ByVal row As sp_BBG_EFMTranCshRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            attribute2.FixedValue = "sp_BBG_EFMTranCshDataTable"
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
    Partial Public Class sp_ALD_DailyPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_ALD_DailyPositionRow)
        
        Private columnISIN As Global.System.Data.DataColumn
        
        Private columnPOS_CUR_PAR As Global.System.Data.DataColumn
        
        Private columnPOS_DATE As Global.System.Data.DataColumn
        
        Private columnPOS_FACE As Global.System.Data.DataColumn
        
        Private columnSEDOL As Global.System.Data.DataColumn
        
        Private columnPORTFOLIO As Global.System.Data.DataColumn
        
        Private columnBOOK_FX_RATE As Global.System.Data.DataColumn
        
        Private columnCUSIP As Global.System.Data.DataColumn
        
        Private columnCLIENT_ID As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE_4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_ALD_DailyPosition"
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
        Public ReadOnly Property ISINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property POS_CUR_PARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOS_CUR_PAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property POS_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOS_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property POS_FACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOS_FACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEDOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEDOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PORTFOLIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORTFOLIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_FX_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_FX_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CUSIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CLIENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_TYPE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_TYPE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE_3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ALD_DailyPositionRowChanging As sp_ALD_DailyPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ALD_DailyPositionRowChanged As sp_ALD_DailyPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ALD_DailyPositionRowDeleting As sp_ALD_DailyPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ALD_DailyPositionRowDeleted As sp_ALD_DailyPositionRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
