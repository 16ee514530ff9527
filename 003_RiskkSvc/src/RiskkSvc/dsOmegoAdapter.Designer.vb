Option Strict Off
Option Explicit On

Namespace RiskkSvc
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOmegoAdapter"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsOmegoAdapter
    Inherits Global.System.Data.DataSet

    Private tableFoDORDAVIOOmgeo As FoDORDAVIOOmgeoDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FoDORDAVIOOmgeo")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOOmgeoDataTable(ds.Tables("FoDORDAVIOOmgeo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOOmgeo() As FoDORDAVIOOmgeoDataTable
        Get
            Return Me.tableFoDORDAVIOOmgeo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsOmegoAdapter = CType(MyBase.Clone,dsOmegoAdapter)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FoDORDAVIOOmgeo")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOOmgeoDataTable(ds.Tables("FoDORDAVIOOmgeo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFoDORDAVIOOmgeo = CType(MyBase.Tables("FoDORDAVIOOmgeo"),FoDORDAVIOOmgeoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOOmgeo) Is Nothing) Then
                Me.tableFoDORDAVIOOmgeo.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsOmegoAdapter"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOmegoAdapter.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoDORDAVIOOmgeo = New FoDORDAVIOOmgeoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOOmgeo)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsOmegoAdapter = New dsOmegoAdapter()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOOmgeoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOOmgeoRow)

        Private columnVersion As Global.System.Data.DataColumn

        Private columnLastModified As Global.System.Data.DataColumn

        Private columnFunctionOfMessage As Global.System.Data.DataColumn

        Private columnQuantityOfBlock As Global.System.Data.DataColumn

        Private columnExecutingBroker As Global.System.Data.DataColumn

        Private columnClientBIC As Global.System.Data.DataColumn

        Private columnTradeDateTime As Global.System.Data.DataColumn

        Private columnBuySellIndicator As Global.System.Data.DataColumn

        Private columnDealPrice As Global.System.Data.DataColumn

        Private columnSecurityIdentifier As Global.System.Data.DataColumn

        Private columnSettlementDate As Global.System.Data.DataColumn

        Private columnTradeCurrencyCode As Global.System.Data.DataColumn

        Private columnTotalTradeAmount As Global.System.Data.DataColumn

        Private columnTotalBlockCommission As Global.System.Data.DataColumn

        Private columnPartyFundName As Global.System.Data.DataColumn

        Private columnAccountID As Global.System.Data.DataColumn

        Private columnAlertCountryCode As Global.System.Data.DataColumn

        Private columnAlertSecurityType As Global.System.Data.DataColumn

        Private columnAlertClearingMethod As Global.System.Data.DataColumn

        Private columnAllocationQuantity As Global.System.Data.DataColumn

        Private columnAllocationNetAmount As Global.System.Data.DataColumn

        Private columnAllocationGrossAmount As Global.System.Data.DataColumn

        Private columnTotalAllocationCommission As Global.System.Data.DataColumn

        Private columnTransactionTaxes As Global.System.Data.DataColumn

        Private columnLocalTaxes As Global.System.Data.DataColumn

        Private columnAccrInt As Global.System.Data.DataColumn

        Private columnsecurityTypeIndicator As Global.System.Data.DataColumn

        Private columnChargeTaxAmount2 As Global.System.Data.DataColumn

        Private columnMasterReference As Global.System.Data.DataColumn

        Private columnClientAllocationReference As Global.System.Data.DataColumn

        Private columnValidated As Global.System.Data.DataColumn

        Private columnMatchAgreedStatus As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDORDAVIOOmgeo"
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
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastModified
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FunctionOfMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunctionOfMessage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property QuantityOfBlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityOfBlock
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExecutingBrokerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutingBroker
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientBIC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BuySellIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuySellIndicator
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SecurityIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityIdentifier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettlementDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeCurrencyCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalTradeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTradeAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalBlockCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBlockCommission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PartyFundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartyFundName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AlertCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlertCountryCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AlertSecurityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlertSecurityType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AlertClearingMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlertClearingMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationQuantity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationNetAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationGrossAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationGrossAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalAllocationCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAllocationCommission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TransactionTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionTaxes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LocalTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalTaxes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccrIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccrInt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property securityTypeIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecurityTypeIndicator
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChargeTaxAmount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeTaxAmount2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MasterReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterReference
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientAllocationReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientAllocationReference
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MatchAgreedStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchAgreedStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOOmgeoRow
            Get
                Return CType(Me.Rows(index),FoDORDAVIOOmgeoRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoDORDAVIOOmgeoDataTable = CType(MyBase.Clone,FoDORDAVIOOmgeoDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoDORDAVIOOmgeoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnLastModified = MyBase.Columns("LastModified")
            Me.columnFunctionOfMessage = MyBase.Columns("FunctionOfMessage")
            Me.columnQuantityOfBlock = MyBase.Columns("QuantityOfBlock")
            Me.columnExecutingBroker = MyBase.Columns("ExecutingBroker")
            Me.columnClientBIC = MyBase.Columns("ClientBIC")
            Me.columnTradeDateTime = MyBase.Columns("TradeDateTime")
            Me.columnBuySellIndicator = MyBase.Columns("BuySellIndicator")
            Me.columnDealPrice = MyBase.Columns("DealPrice")
            Me.columnSecurityIdentifier = MyBase.Columns("SecurityIdentifier")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnTradeCurrencyCode = MyBase.Columns("TradeCurrencyCode")
            Me.columnTotalTradeAmount = MyBase.Columns("TotalTradeAmount")
            Me.columnTotalBlockCommission = MyBase.Columns("TotalBlockCommission")
            Me.columnPartyFundName = MyBase.Columns("PartyFundName")
            Me.columnAccountID = MyBase.Columns("AccountID")
            Me.columnAlertCountryCode = MyBase.Columns("AlertCountryCode")
            Me.columnAlertSecurityType = MyBase.Columns("AlertSecurityType")
            Me.columnAlertClearingMethod = MyBase.Columns("AlertClearingMethod")
            Me.columnAllocationQuantity = MyBase.Columns("AllocationQuantity")
            Me.columnAllocationNetAmount = MyBase.Columns("AllocationNetAmount")
            Me.columnAllocationGrossAmount = MyBase.Columns("AllocationGrossAmount")
            Me.columnTotalAllocationCommission = MyBase.Columns("TotalAllocationCommission")
            Me.columnTransactionTaxes = MyBase.Columns("TransactionTaxes")
            Me.columnLocalTaxes = MyBase.Columns("LocalTaxes")
            Me.columnAccrInt = MyBase.Columns("AccrInt")
            Me.columnsecurityTypeIndicator = MyBase.Columns("securityTypeIndicator")
            Me.columnChargeTaxAmount2 = MyBase.Columns("ChargeTaxAmount2")
            Me.columnMasterReference = MyBase.Columns("MasterReference")
            Me.columnClientAllocationReference = MyBase.Columns("ClientAllocationReference")
            Me.columnValidated = MyBase.Columns("Validated")
            Me.columnMatchAgreedStatus = MyBase.Columns("MatchAgreedStatus")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnLastModified = New Global.System.Data.DataColumn("LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModified)
            Me.columnFunctionOfMessage = New Global.System.Data.DataColumn("FunctionOfMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunctionOfMessage)
            Me.columnQuantityOfBlock = New Global.System.Data.DataColumn("QuantityOfBlock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityOfBlock)
            Me.columnExecutingBroker = New Global.System.Data.DataColumn("ExecutingBroker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutingBroker)
            Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientBIC)
            Me.columnTradeDateTime = New Global.System.Data.DataColumn("TradeDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDateTime)
            Me.columnBuySellIndicator = New Global.System.Data.DataColumn("BuySellIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellIndicator)
            Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealPrice)
            Me.columnSecurityIdentifier = New Global.System.Data.DataColumn("SecurityIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIdentifier)
            Me.columnSettlementDate = New Global.System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnTradeCurrencyCode = New Global.System.Data.DataColumn("TradeCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeCurrencyCode)
            Me.columnTotalTradeAmount = New Global.System.Data.DataColumn("TotalTradeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTradeAmount)
            Me.columnTotalBlockCommission = New Global.System.Data.DataColumn("TotalBlockCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBlockCommission)
            Me.columnPartyFundName = New Global.System.Data.DataColumn("PartyFundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartyFundName)
            Me.columnAccountID = New Global.System.Data.DataColumn("AccountID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountID)
            Me.columnAlertCountryCode = New Global.System.Data.DataColumn("AlertCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertCountryCode)
            Me.columnAlertSecurityType = New Global.System.Data.DataColumn("AlertSecurityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertSecurityType)
            Me.columnAlertClearingMethod = New Global.System.Data.DataColumn("AlertClearingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertClearingMethod)
            Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationQuantity)
            Me.columnAllocationNetAmount = New Global.System.Data.DataColumn("AllocationNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationNetAmount)
            Me.columnAllocationGrossAmount = New Global.System.Data.DataColumn("AllocationGrossAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationGrossAmount)
            Me.columnTotalAllocationCommission = New Global.System.Data.DataColumn("TotalAllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAllocationCommission)
            Me.columnTransactionTaxes = New Global.System.Data.DataColumn("TransactionTaxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionTaxes)
            Me.columnLocalTaxes = New Global.System.Data.DataColumn("LocalTaxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalTaxes)
            Me.columnAccrInt = New Global.System.Data.DataColumn("AccrInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccrInt)
            Me.columnsecurityTypeIndicator = New Global.System.Data.DataColumn("securityTypeIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecurityTypeIndicator)
            Me.columnChargeTaxAmount2 = New Global.System.Data.DataColumn("ChargeTaxAmount2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeTaxAmount2)
            Me.columnMasterReference = New Global.System.Data.DataColumn("MasterReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterReference)
            Me.columnClientAllocationReference = New Global.System.Data.DataColumn("ClientAllocationReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientAllocationReference)
            Me.columnValidated = New Global.System.Data.DataColumn("Validated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidated)
            Me.columnMatchAgreedStatus = New Global.System.Data.DataColumn("MatchAgreedStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchAgreedStatus)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoDORDAVIOOmgeoRow() As FoDORDAVIOOmgeoRow
            Return CType(Me.NewRow,FoDORDAVIOOmgeoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoDORDAVIOOmgeoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoDORDAVIOOmgeoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsOmegoAdapter = New dsOmegoAdapter()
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
            attribute2.FixedValue = "FoDORDAVIOOmgeoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOOmgeoRow
        Inherits Global.System.Data.DataRow

        Private tableFoDORDAVIOOmgeo As FoDORDAVIOOmgeoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOOmgeo = CType(Me.Table,FoDORDAVIOOmgeoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Version() As Integer
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.VersionColumn),Integer)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.VersionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastModified() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.LastModifiedColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.LastModifiedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FunctionOfMessage() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.FunctionOfMessageColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.FunctionOfMessageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property QuantityOfBlock() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.QuantityOfBlockColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.QuantityOfBlockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExecutingBroker() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.ExecutingBrokerColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.ExecutingBrokerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClientBIC() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.ClientBICColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.ClientBICColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDateTime() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.TradeDateTimeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.TradeDateTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuySellIndicator() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.BuySellIndicatorColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.BuySellIndicatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DealPrice() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.DealPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.DealPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecurityIdentifier() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.SecurityIdentifierColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.SecurityIdentifierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettlementDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.SettlementDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.SettlementDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeCurrencyCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.TradeCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.TradeCurrencyCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalTradeAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.TotalTradeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.TotalTradeAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalBlockCommission() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.TotalBlockCommissionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.TotalBlockCommissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PartyFundName() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.PartyFundNameColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.PartyFundNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AccountIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AccountIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AlertCountryCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AlertCountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AlertCountryCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AlertSecurityType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AlertSecurityTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AlertSecurityTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AlertClearingMethod() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AlertClearingMethodColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AlertClearingMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AllocationQuantity() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AllocationQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AllocationQuantityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AllocationNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AllocationNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AllocationNetAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AllocationGrossAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AllocationGrossAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AllocationGrossAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalAllocationCommission() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.TotalAllocationCommissionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.TotalAllocationCommissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TransactionTaxes() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.TransactionTaxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.TransactionTaxesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocalTaxes() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.LocalTaxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.LocalTaxesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccrInt() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.AccrIntColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.AccrIntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property securityTypeIndicator() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.securityTypeIndicatorColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.securityTypeIndicatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChargeTaxAmount2() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.ChargeTaxAmount2Column),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.ChargeTaxAmount2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MasterReference() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.MasterReferenceColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.MasterReferenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClientAllocationReference() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.ClientAllocationReferenceColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.ClientAllocationReferenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Validated() As Boolean
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.ValidatedColumn),Boolean)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.ValidatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MatchAgreedStatus() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOOmgeo.MatchAgreedStatusColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOOmgeo.MatchAgreedStatusColumn) = value
            End Set
        End Property

    End Class

End Class

End Namespace
