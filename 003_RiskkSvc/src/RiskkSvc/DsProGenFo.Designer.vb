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
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenFo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
    
    Private tableFoDORDAVIOInstructionTrn As FoDORDAVIOInstructionTrnDataTable
    
    Private tableFoPRILEDORMapStockPdf As FoPRILEDORMapStockPdfDataTable
    
    Private tableBoDORDAVIOPositionMstHst_Overview As BoDORDAVIOPositionMstHst_OverviewDataTable
    
    Private tablepBoDORDAVIONavTwrrHstProductMarketValueChartData As pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable
    
    Private tableFoDORDAVIOUploadFieldSdf As FoDORDAVIOUploadFieldSdfDataTable
    
    Private tableFoDORDAVIOUploadSourceIDSdf As FoDORDAVIOUploadSourceIDSdfDataTable
    
    Private tableFoDORDAVIOUploadMapSdf As FoDORDAVIOUploadMapSdfDataTable
    
    Private tableFoIntBloombergAIMTrn As FoIntBloombergAIMTrnDataTable
    
    Private tableFoPRILEDORPositionTrn As FoPRILEDORPositionTrnDataTable
    
    Private tablePRILEDORMatchedTradeRpt As PRILEDORMatchedTradeRptDataTable
    
    Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
    
    Private tableFoDORDAVIOTransactionTrnHst As FoDORDAVIOTransactionTrnHstDataTable
    
    Private tableFoPRILEDORMapFundPdf As FoPRILEDORMapFundPdfDataTable
    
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
            If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
            End If
            If (Not (ds.Tables("FoDORDAVIOInstructionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnDataTable(ds.Tables("FoDORDAVIOInstructionTrn")))
            End If
            If (Not (ds.Tables("FoPRILEDORMapStockPdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoPRILEDORMapStockPdfDataTable(ds.Tables("FoPRILEDORMapStockPdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPositionMstHst_Overview")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPositionMstHst_OverviewDataTable(ds.Tables("BoDORDAVIOPositionMstHst_Overview")))
            End If
            If (Not (ds.Tables("pBoDORDAVIONavTwrrHstProductMarketValueChartData")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable(ds.Tables("pBoDORDAVIONavTwrrHstProductMarketValueChartData")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadFieldSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadFieldSdfDataTable(ds.Tables("FoDORDAVIOUploadFieldSdf")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadSourceIDSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadSourceIDSdfDataTable(ds.Tables("FoDORDAVIOUploadSourceIDSdf")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadMapSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadMapSdfDataTable(ds.Tables("FoDORDAVIOUploadMapSdf")))
            End If
            If (Not (ds.Tables("FoIntBloombergAIMTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoIntBloombergAIMTrnDataTable(ds.Tables("FoIntBloombergAIMTrn")))
            End If
            If (Not (ds.Tables("FoPRILEDORPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoPRILEDORPositionTrnDataTable(ds.Tables("FoPRILEDORPositionTrn")))
            End If
            If (Not (ds.Tables("PRILEDORMatchedTradeRpt")) Is Nothing) Then
                MyBase.Tables.Add(New PRILEDORMatchedTradeRptDataTable(ds.Tables("PRILEDORMatchedTradeRpt")))
            End If
            If (Not (ds.Tables("FoDORDAVIOTransactionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOTransactionTrnDataTable(ds.Tables("FoDORDAVIOTransactionTrn")))
            End If
            If (Not (ds.Tables("FoDORDAVIOTransactionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOTransactionTrnHstDataTable(ds.Tables("FoDORDAVIOTransactionTrnHst")))
            End If
            If (Not (ds.Tables("FoPRILEDORMapFundPdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoPRILEDORMapFundPdfDataTable(ds.Tables("FoPRILEDORMapFundPdf")))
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
    Public ReadOnly Property FoDORDAVIOInstructionTrnHst() As FoDORDAVIOInstructionTrnHstDataTable
        Get
            Return Me.tableFoDORDAVIOInstructionTrnHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOInstructionTrn() As FoDORDAVIOInstructionTrnDataTable
        Get
            Return Me.tableFoDORDAVIOInstructionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoPRILEDORMapStockPdf() As FoPRILEDORMapStockPdfDataTable
        Get
            Return Me.tableFoPRILEDORMapStockPdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOPositionMstHst_Overview() As BoDORDAVIOPositionMstHst_OverviewDataTable
        Get
            Return Me.tableBoDORDAVIOPositionMstHst_Overview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoDORDAVIONavTwrrHstProductMarketValueChartData() As pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable
        Get
            Return Me.tablepBoDORDAVIONavTwrrHstProductMarketValueChartData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOUploadFieldSdf() As FoDORDAVIOUploadFieldSdfDataTable
        Get
            Return Me.tableFoDORDAVIOUploadFieldSdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOUploadSourceIDSdf() As FoDORDAVIOUploadSourceIDSdfDataTable
        Get
            Return Me.tableFoDORDAVIOUploadSourceIDSdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOUploadMapSdf() As FoDORDAVIOUploadMapSdfDataTable
        Get
            Return Me.tableFoDORDAVIOUploadMapSdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoIntBloombergAIMTrn() As FoIntBloombergAIMTrnDataTable
        Get
            Return Me.tableFoIntBloombergAIMTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoPRILEDORPositionTrn() As FoPRILEDORPositionTrnDataTable
        Get
            Return Me.tableFoPRILEDORPositionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRILEDORMatchedTradeRpt() As PRILEDORMatchedTradeRptDataTable
        Get
            Return Me.tablePRILEDORMatchedTradeRpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOTransactionTrn() As FoDORDAVIOTransactionTrnDataTable
        Get
            Return Me.tableFoDORDAVIOTransactionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOTransactionTrnHst() As FoDORDAVIOTransactionTrnHstDataTable
        Get
            Return Me.tableFoDORDAVIOTransactionTrnHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoPRILEDORMapFundPdf() As FoPRILEDORMapFundPdfDataTable
        Get
            Return Me.tableFoPRILEDORMapFundPdf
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProGenFo = CType(MyBase.Clone,DsProGenFo)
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
            If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
            End If
            If (Not (ds.Tables("FoDORDAVIOInstructionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnDataTable(ds.Tables("FoDORDAVIOInstructionTrn")))
            End If
            If (Not (ds.Tables("FoPRILEDORMapStockPdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoPRILEDORMapStockPdfDataTable(ds.Tables("FoPRILEDORMapStockPdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPositionMstHst_Overview")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPositionMstHst_OverviewDataTable(ds.Tables("BoDORDAVIOPositionMstHst_Overview")))
            End If
            If (Not (ds.Tables("pBoDORDAVIONavTwrrHstProductMarketValueChartData")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable(ds.Tables("pBoDORDAVIONavTwrrHstProductMarketValueChartData")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadFieldSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadFieldSdfDataTable(ds.Tables("FoDORDAVIOUploadFieldSdf")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadSourceIDSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadSourceIDSdfDataTable(ds.Tables("FoDORDAVIOUploadSourceIDSdf")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadMapSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadMapSdfDataTable(ds.Tables("FoDORDAVIOUploadMapSdf")))
            End If
            If (Not (ds.Tables("FoIntBloombergAIMTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoIntBloombergAIMTrnDataTable(ds.Tables("FoIntBloombergAIMTrn")))
            End If
            If (Not (ds.Tables("FoPRILEDORPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoPRILEDORPositionTrnDataTable(ds.Tables("FoPRILEDORPositionTrn")))
            End If
            If (Not (ds.Tables("PRILEDORMatchedTradeRpt")) Is Nothing) Then
                MyBase.Tables.Add(New PRILEDORMatchedTradeRptDataTable(ds.Tables("PRILEDORMatchedTradeRpt")))
            End If
            If (Not (ds.Tables("FoDORDAVIOTransactionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOTransactionTrnDataTable(ds.Tables("FoDORDAVIOTransactionTrn")))
            End If
            If (Not (ds.Tables("FoDORDAVIOTransactionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOTransactionTrnHstDataTable(ds.Tables("FoDORDAVIOTransactionTrnHst")))
            End If
            If (Not (ds.Tables("FoPRILEDORMapFundPdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoPRILEDORMapFundPdfDataTable(ds.Tables("FoPRILEDORMapFundPdf")))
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
        Me.tableFoDORDAVIOInstructionTrnHst = CType(MyBase.Tables("FoDORDAVIOInstructionTrnHst"),FoDORDAVIOInstructionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOInstructionTrnHst) Is Nothing) Then
                Me.tableFoDORDAVIOInstructionTrnHst.InitVars
            End If
        End If
        Me.tableFoDORDAVIOInstructionTrn = CType(MyBase.Tables("FoDORDAVIOInstructionTrn"),FoDORDAVIOInstructionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOInstructionTrn) Is Nothing) Then
                Me.tableFoDORDAVIOInstructionTrn.InitVars
            End If
        End If
        Me.tableFoPRILEDORMapStockPdf = CType(MyBase.Tables("FoPRILEDORMapStockPdf"),FoPRILEDORMapStockPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoPRILEDORMapStockPdf) Is Nothing) Then
                Me.tableFoPRILEDORMapStockPdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPositionMstHst_Overview = CType(MyBase.Tables("BoDORDAVIOPositionMstHst_Overview"),BoDORDAVIOPositionMstHst_OverviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPositionMstHst_Overview) Is Nothing) Then
                Me.tableBoDORDAVIOPositionMstHst_Overview.InitVars
            End If
        End If
        Me.tablepBoDORDAVIONavTwrrHstProductMarketValueChartData = CType(MyBase.Tables("pBoDORDAVIONavTwrrHstProductMarketValueChartData"),pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIONavTwrrHstProductMarketValueChartData) Is Nothing) Then
                Me.tablepBoDORDAVIONavTwrrHstProductMarketValueChartData.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadFieldSdf = CType(MyBase.Tables("FoDORDAVIOUploadFieldSdf"),FoDORDAVIOUploadFieldSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadFieldSdf) Is Nothing) Then
                Me.tableFoDORDAVIOUploadFieldSdf.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadSourceIDSdf = CType(MyBase.Tables("FoDORDAVIOUploadSourceIDSdf"),FoDORDAVIOUploadSourceIDSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadSourceIDSdf) Is Nothing) Then
                Me.tableFoDORDAVIOUploadSourceIDSdf.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadMapSdf = CType(MyBase.Tables("FoDORDAVIOUploadMapSdf"),FoDORDAVIOUploadMapSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadMapSdf) Is Nothing) Then
                Me.tableFoDORDAVIOUploadMapSdf.InitVars
            End If
        End If
        Me.tableFoIntBloombergAIMTrn = CType(MyBase.Tables("FoIntBloombergAIMTrn"),FoIntBloombergAIMTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoIntBloombergAIMTrn) Is Nothing) Then
                Me.tableFoIntBloombergAIMTrn.InitVars
            End If
        End If
        Me.tableFoPRILEDORPositionTrn = CType(MyBase.Tables("FoPRILEDORPositionTrn"),FoPRILEDORPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoPRILEDORPositionTrn) Is Nothing) Then
                Me.tableFoPRILEDORPositionTrn.InitVars
            End If
        End If
        Me.tablePRILEDORMatchedTradeRpt = CType(MyBase.Tables("PRILEDORMatchedTradeRpt"),PRILEDORMatchedTradeRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRILEDORMatchedTradeRpt) Is Nothing) Then
                Me.tablePRILEDORMatchedTradeRpt.InitVars
            End If
        End If
        Me.tableFoDORDAVIOTransactionTrn = CType(MyBase.Tables("FoDORDAVIOTransactionTrn"),FoDORDAVIOTransactionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOTransactionTrn) Is Nothing) Then
                Me.tableFoDORDAVIOTransactionTrn.InitVars
            End If
        End If
        Me.tableFoDORDAVIOTransactionTrnHst = CType(MyBase.Tables("FoDORDAVIOTransactionTrnHst"),FoDORDAVIOTransactionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOTransactionTrnHst) Is Nothing) Then
                Me.tableFoDORDAVIOTransactionTrnHst.InitVars
            End If
        End If
        Me.tableFoPRILEDORMapFundPdf = CType(MyBase.Tables("FoPRILEDORMapFundPdf"),FoPRILEDORMapFundPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoPRILEDORMapFundPdf) Is Nothing) Then
                Me.tableFoPRILEDORMapFundPdf.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProGenFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenFo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoDORDAVIOInstructionTrnHst = New FoDORDAVIOInstructionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOInstructionTrnHst)
        Me.tableFoDORDAVIOInstructionTrn = New FoDORDAVIOInstructionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOInstructionTrn)
        Me.tableFoPRILEDORMapStockPdf = New FoPRILEDORMapStockPdfDataTable()
        MyBase.Tables.Add(Me.tableFoPRILEDORMapStockPdf)
        Me.tableBoDORDAVIOPositionMstHst_Overview = New BoDORDAVIOPositionMstHst_OverviewDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOPositionMstHst_Overview)
        Me.tablepBoDORDAVIONavTwrrHstProductMarketValueChartData = New pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable()
        MyBase.Tables.Add(Me.tablepBoDORDAVIONavTwrrHstProductMarketValueChartData)
        Me.tableFoDORDAVIOUploadFieldSdf = New FoDORDAVIOUploadFieldSdfDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadFieldSdf)
        Me.tableFoDORDAVIOUploadSourceIDSdf = New FoDORDAVIOUploadSourceIDSdfDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadSourceIDSdf)
        Me.tableFoDORDAVIOUploadMapSdf = New FoDORDAVIOUploadMapSdfDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadMapSdf)
        Me.tableFoIntBloombergAIMTrn = New FoIntBloombergAIMTrnDataTable()
        MyBase.Tables.Add(Me.tableFoIntBloombergAIMTrn)
        Me.tableFoPRILEDORPositionTrn = New FoPRILEDORPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoPRILEDORPositionTrn)
        Me.tablePRILEDORMatchedTradeRpt = New PRILEDORMatchedTradeRptDataTable()
        MyBase.Tables.Add(Me.tablePRILEDORMatchedTradeRpt)
        Me.tableFoDORDAVIOTransactionTrn = New FoDORDAVIOTransactionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOTransactionTrn)
        Me.tableFoDORDAVIOTransactionTrnHst = New FoDORDAVIOTransactionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOTransactionTrnHst)
        Me.tableFoPRILEDORMapFundPdf = New FoPRILEDORMapFundPdfDataTable()
        MyBase.Tables.Add(Me.tableFoPRILEDORMapFundPdf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOInstructionTrnHst() As Boolean
        Return false
    End Function
    
End Class
End Namespace
