Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoGenerateGAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BoGenerateGAVRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnEQT_MVFC = New Global.System.Data.DataColumn("EQT_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQT_MVFC)
            Me.columnEQT_ForMVFC = New Global.System.Data.DataColumn("EQT_ForMVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQT_ForMVFC)
            Me.columnBND_MVFC = New Global.System.Data.DataColumn("BND_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBND_MVFC)
            Me.columnBND_ForMVFC = New Global.System.Data.DataColumn("BND_ForMVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBND_ForMVFC)
            Me.columnCIS_MVFC = New Global.System.Data.DataColumn("CIS_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIS_MVFC)
            Me.columnCSH_MVFC = New Global.System.Data.DataColumn("CSH_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSH_MVFC)
            Me.columnDEV_MVFC = New Global.System.Data.DataColumn("DEV_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_MVFC)
            Me.columnOTH_MVFC = New Global.System.Data.DataColumn("OTH_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTH_MVFC)
            Me.columnTOT_MVFC = New Global.System.Data.DataColumn("TOT_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOT_MVFC)
            Me.columnEQT_VGains = New Global.System.Data.DataColumn("EQT_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQT_VGains)
            Me.columnEQT_ForVGains = New Global.System.Data.DataColumn("EQT_ForVGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQT_ForVGains)
            Me.columnBND_VGains = New Global.System.Data.DataColumn("BND_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBND_VGains)
            Me.columnBND_ForVGains = New Global.System.Data.DataColumn("BND_ForVGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBND_ForVGains)
            Me.columnLRA_VGains = New Global.System.Data.DataColumn("LRA_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLRA_VGains)
            Me.columnDEV_VGains = New Global.System.Data.DataColumn("DEV_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEV_VGains)
            Me.columnCIS_VGains = New Global.System.Data.DataColumn("CIS_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIS_VGains)
            Me.columnCSH_VGains = New Global.System.Data.DataColumn("CSH_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSH_VGains)
            Me.columnCF_CashC = New Global.System.Data.DataColumn("CF_CashC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_CashC)
            Me.columnCF_CashFX = New Global.System.Data.DataColumn("CF_CashFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_CashFX)
            Me.columnCF_TradeDebtor = New Global.System.Data.DataColumn("CF_TradeDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_TradeDebtor)
            Me.columnCF_TradeCreditor = New Global.System.Data.DataColumn("CF_TradeCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_TradeCreditor)
            Me.columnCF_MngtDebtor = New Global.System.Data.DataColumn("CF_MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_MngtDebtor)
            Me.columnCF_MngtCreditor = New Global.System.Data.DataColumn("CF_MngtCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_MngtCreditor)
            Me.columnCF_DivAccrual = New Global.System.Data.DataColumn("CF_DivAccrual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_DivAccrual)
            Me.columnCF_DivAccrualFX = New Global.System.Data.DataColumn("CF_DivAccrualFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_DivAccrualFX)
            Me.columnCF_DivTaxRec = New Global.System.Data.DataColumn("CF_DivTaxRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_DivTaxRec)
            Me.columnCF_OthDebtor = New Global.System.Data.DataColumn("CF_OthDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_OthDebtor)
            Me.columnCF_OthCreditor = New Global.System.Data.DataColumn("CF_OthCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_OthCreditor)
            Me.columnCF_ProTax = New Global.System.Data.DataColumn("CF_ProTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_ProTax)
            Me.columnCF_ProDefTax = New Global.System.Data.DataColumn("CF_ProDefTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_ProDefTax)
            Me.columnCF_ProDistri = New Global.System.Data.DataColumn("CF_ProDistri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_ProDistri)
            Me.columnCF_MngFeeBF = New Global.System.Data.DataColumn("CF_MngFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_MngFeeBF)
            Me.columnCF_MngRebateBF = New Global.System.Data.DataColumn("CF_MngRebateBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_MngRebateBF)
            Me.columnCF_TrusteeFeeBF = New Global.System.Data.DataColumn("CF_TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_TrusteeFeeBF)
            Me.columnCF_AuditorFeeBF = New Global.System.Data.DataColumn("CF_AuditorFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_AuditorFeeBF)
            Me.columnCF_CustodianFeeBF = New Global.System.Data.DataColumn("CF_CustodianFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_CustodianFeeBF)
            Me.columnCF_BrokerageFeeBF = New Global.System.Data.DataColumn("CF_BrokerageFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_BrokerageFeeBF)
            Me.columnCF_Others = New Global.System.Data.DataColumn("CF_Others", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_Others)
            Me.columnCF_Total = New Global.System.Data.DataColumn("CF_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_Total)
            Me.columnUP_GAV = New Global.System.Data.DataColumn("UP_GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUP_GAV)
            Me.columnCF_OthCharges1BF = New Global.System.Data.DataColumn("CF_OthCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_OthCharges1BF)
            Me.columnCF_OthCharges2BF = New Global.System.Data.DataColumn("CF_OthCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_OthCharges2BF)
            Me.columnCF_LicensesFeeBF = New Global.System.Data.DataColumn("CF_LicensesFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_LicensesFeeBF)
            Me.columnCF_GSTRevChargeBF = New Global.System.Data.DataColumn("CF_GSTRevChargeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_GSTRevChargeBF)
            Me.columnCF_PerfFeeBF = New Global.System.Data.DataColumn("CF_PerfFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_PerfFeeBF)
            Me.columnqFundCode.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_BoGenerateGAVRow() As sp_BoGenerateGAVRow
            Return CType(Me.NewRow,sp_BoGenerateGAVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_BoGenerateGAVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BoGenerateGAVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_BoGenerateGAVRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateGAVRowChanged(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BoGenerateGAVRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateGAVRowChanging(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BoGenerateGAVRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateGAVRowDeleted(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BoGenerateGAVRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateGAVRowDeleting(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_BoGenerateGAVRow(ByVal row As sp_BoGenerateGAVRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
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
            attribute2.FixedValue = "sp_BoGenerateGAVDataTable"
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
    Partial Public Class sp_UPCalcTaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UPCalcTaxRow)
        
        Private columnRealInc As Global.System.Data.DataColumn
        
        Private columnUnRealInc As Global.System.Data.DataColumn
        
        Private columnPermittedExpA As Global.System.Data.DataColumn
        
        Private columnTExp As Global.System.Data.DataColumn
        
        Private columnTInc As Global.System.Data.DataColumn
        
        Private columnDivGain As Global.System.Data.DataColumn
        
        Private columnTExit As Global.System.Data.DataColumn
        
        Private columnAllGainExcDiv As Global.System.Data.DataColumn
        
        Private columnAggreGrossInc As Global.System.Data.DataColumn
        
        Private columnPermittedExp1 As Global.System.Data.DataColumn
        
        Private columnPermittedExp2 As Global.System.Data.DataColumn
        
        Private columnTaxableIncome As Global.System.Data.DataColumn
        
        Private columnTCumTaxTdy As Global.System.Data.DataColumn
        
        Private columnTCumTaxYtdy As Global.System.Data.DataColumn
        
        Private columnTaxIncToday As Global.System.Data.DataColumn
        
        Private columnTCumDefYtdy As Global.System.Data.DataColumn
        
        Private columnTaxDefToday As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UPCalcTax"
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
        Public ReadOnly Property RealIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRealInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnRealIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnRealInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PermittedExpAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermittedExpA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DivGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TExitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllGainExcDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllGainExcDiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AggreGrossIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAggreGrossInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PermittedExp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermittedExp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PermittedExp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermittedExp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxableIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TCumTaxTdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCumTaxTdy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TCumTaxYtdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCumTaxYtdy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxIncTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxIncToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TCumDefYtdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCumDefYtdy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxDefTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDefToday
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UPCalcTaxRow
            Get
                Return CType(Me.Rows(index),sp_UPCalcTaxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UPCalcTaxRowChanging As sp_UPCalcTaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UPCalcTaxRowChanged As sp_UPCalcTaxRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
