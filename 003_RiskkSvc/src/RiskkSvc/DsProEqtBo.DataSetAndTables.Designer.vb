Option Strict Off
Option Explicit On

Namespace RiskkSvc

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProEqtBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet

    Private tablepvaaEqtBonusFreezeUnitTrnView As pvaaEqtBonusFreezeUnitTrnViewDataTable

    Private tableInvEventLookup As InvEventLookupDataTable

    Private tablepBoEqtEvtDeclareTrnSelectStatus As pBoEqtEvtDeclareTrnSelectStatusDataTable

    Private tableBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnDataTable

    Private tablespGetCorpEvtSplitData As spGetCorpEvtSplitDataDataTable

    Private tableBoEqtEvtDecTmp As BoEqtEvtDecTmpDataTable

    Private tableBoDORDAVIOInvEventTrn As BoDORDAVIOInvEventTrnDataTable

    Private tablepBoEqtEvtDeclareTrnLookUp As pBoEqtEvtDeclareTrnLookUpDataTable

    Private tableBoEqtEvtDeclareManualTrn As BoEqtEvtDeclareManualTrnDataTable

    Private tableaaEqtBonusFreezeUnitTrn As aaEqtBonusFreezeUnitTrnDataTable

    Private tableBoEqtDivVoucherTrn As BoEqtDivVoucherTrnDataTable

    Private tableBoEqtCDSPositionMst As BoEqtCDSPositionMstDataTable

    Private tableDBProcess As DBProcessDataTable

    Private tableBoEqtCDSPositionHst As BoEqtCDSPositionHstDataTable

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
            If (Not (ds.Tables("pvaaEqtBonusFreezeUnitTrnView")) Is Nothing) Then
                MyBase.Tables.Add(New pvaaEqtBonusFreezeUnitTrnViewDataTable(ds.Tables("pvaaEqtBonusFreezeUnitTrnView")))
            End If
            If (Not (ds.Tables("InvEventLookup")) Is Nothing) Then
                MyBase.Tables.Add(New InvEventLookupDataTable(ds.Tables("InvEventLookup")))
            End If
            If (Not (ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")) Is Nothing) Then
                MyBase.Tables.Add(New pBoEqtEvtDeclareTrnSelectStatusDataTable(ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")))
            End If
            If (Not (ds.Tables("BoEqtEvtDeclareTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDeclareTrnDataTable(ds.Tables("BoEqtEvtDeclareTrn")))
            End If
            If (Not (ds.Tables("spGetCorpEvtSplitData")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCorpEvtSplitDataDataTable(ds.Tables("spGetCorpEvtSplitData")))
            End If
            If (Not (ds.Tables("BoEqtEvtDecTmp")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDecTmpDataTable(ds.Tables("BoEqtEvtDecTmp")))
            End If
            If (Not (ds.Tables("BoDORDAVIOInvEventTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOInvEventTrnDataTable(ds.Tables("BoDORDAVIOInvEventTrn")))
            End If
            If (Not (ds.Tables("pBoEqtEvtDeclareTrnLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoEqtEvtDeclareTrnLookUpDataTable(ds.Tables("pBoEqtEvtDeclareTrnLookUp")))
            End If
            If (Not (ds.Tables("BoEqtEvtDeclareManualTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDeclareManualTrnDataTable(ds.Tables("BoEqtEvtDeclareManualTrn")))
            End If
            If (Not (ds.Tables("aaEqtBonusFreezeUnitTrn")) Is Nothing) Then
                MyBase.Tables.Add(New aaEqtBonusFreezeUnitTrnDataTable(ds.Tables("aaEqtBonusFreezeUnitTrn")))
            End If
            If (Not (ds.Tables("BoEqtDivVoucherTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtDivVoucherTrnDataTable(ds.Tables("BoEqtDivVoucherTrn")))
            End If
            If (Not (ds.Tables("BoEqtCDSPositionMst")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtCDSPositionMstDataTable(ds.Tables("BoEqtCDSPositionMst")))
            End If
            If (Not (ds.Tables("DBProcess")) Is Nothing) Then
                MyBase.Tables.Add(New DBProcessDataTable(ds.Tables("DBProcess")))
            End If
            If (Not (ds.Tables("BoEqtCDSPositionHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtCDSPositionHstDataTable(ds.Tables("BoEqtCDSPositionHst")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvaaEqtBonusFreezeUnitTrnView() As pvaaEqtBonusFreezeUnitTrnViewDataTable
        Get
            Return Me.tablepvaaEqtBonusFreezeUnitTrnView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvEventLookup() As InvEventLookupDataTable
        Get
            Return Me.tableInvEventLookup
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoEqtEvtDeclareTrnSelectStatus() As pBoEqtEvtDeclareTrnSelectStatusDataTable
        Get
            Return Me.tablepBoEqtEvtDeclareTrnSelectStatus
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtEvtDeclareTrn() As BoEqtEvtDeclareTrnDataTable
        Get
            Return Me.tableBoEqtEvtDeclareTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetCorpEvtSplitData() As spGetCorpEvtSplitDataDataTable
        Get
            Return Me.tablespGetCorpEvtSplitData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtEvtDecTmp() As BoEqtEvtDecTmpDataTable
        Get
            Return Me.tableBoEqtEvtDecTmp
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOInvEventTrn() As BoDORDAVIOInvEventTrnDataTable
        Get
            Return Me.tableBoDORDAVIOInvEventTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoEqtEvtDeclareTrnLookUp() As pBoEqtEvtDeclareTrnLookUpDataTable
        Get
            Return Me.tablepBoEqtEvtDeclareTrnLookUp
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtEvtDeclareManualTrn() As BoEqtEvtDeclareManualTrnDataTable
        Get
            Return Me.tableBoEqtEvtDeclareManualTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaEqtBonusFreezeUnitTrn() As aaEqtBonusFreezeUnitTrnDataTable
        Get
            Return Me.tableaaEqtBonusFreezeUnitTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtDivVoucherTrn() As BoEqtDivVoucherTrnDataTable
        Get
            Return Me.tableBoEqtDivVoucherTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtCDSPositionMst() As BoEqtCDSPositionMstDataTable
        Get
            Return Me.tableBoEqtCDSPositionMst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DBProcess() As DBProcessDataTable
        Get
            Return Me.tableDBProcess
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtCDSPositionHst() As BoEqtCDSPositionHstDataTable
        Get
            Return Me.tableBoEqtCDSPositionHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProEqtBo = CType(MyBase.Clone,DsProEqtBo)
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
            If (Not (ds.Tables("pvaaEqtBonusFreezeUnitTrnView")) Is Nothing) Then
                MyBase.Tables.Add(New pvaaEqtBonusFreezeUnitTrnViewDataTable(ds.Tables("pvaaEqtBonusFreezeUnitTrnView")))
            End If
            If (Not (ds.Tables("InvEventLookup")) Is Nothing) Then
                MyBase.Tables.Add(New InvEventLookupDataTable(ds.Tables("InvEventLookup")))
            End If
            If (Not (ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")) Is Nothing) Then
                MyBase.Tables.Add(New pBoEqtEvtDeclareTrnSelectStatusDataTable(ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")))
            End If
            If (Not (ds.Tables("BoEqtEvtDeclareTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDeclareTrnDataTable(ds.Tables("BoEqtEvtDeclareTrn")))
            End If
            If (Not (ds.Tables("spGetCorpEvtSplitData")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCorpEvtSplitDataDataTable(ds.Tables("spGetCorpEvtSplitData")))
            End If
            If (Not (ds.Tables("BoEqtEvtDecTmp")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDecTmpDataTable(ds.Tables("BoEqtEvtDecTmp")))
            End If
            If (Not (ds.Tables("BoDORDAVIOInvEventTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOInvEventTrnDataTable(ds.Tables("BoDORDAVIOInvEventTrn")))
            End If
            If (Not (ds.Tables("pBoEqtEvtDeclareTrnLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoEqtEvtDeclareTrnLookUpDataTable(ds.Tables("pBoEqtEvtDeclareTrnLookUp")))
            End If
            If (Not (ds.Tables("BoEqtEvtDeclareManualTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDeclareManualTrnDataTable(ds.Tables("BoEqtEvtDeclareManualTrn")))
            End If
            If (Not (ds.Tables("aaEqtBonusFreezeUnitTrn")) Is Nothing) Then
                MyBase.Tables.Add(New aaEqtBonusFreezeUnitTrnDataTable(ds.Tables("aaEqtBonusFreezeUnitTrn")))
            End If
            If (Not (ds.Tables("BoEqtDivVoucherTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtDivVoucherTrnDataTable(ds.Tables("BoEqtDivVoucherTrn")))
            End If
            If (Not (ds.Tables("BoEqtCDSPositionMst")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtCDSPositionMstDataTable(ds.Tables("BoEqtCDSPositionMst")))
            End If
            If (Not (ds.Tables("DBProcess")) Is Nothing) Then
                MyBase.Tables.Add(New DBProcessDataTable(ds.Tables("DBProcess")))
            End If
            If (Not (ds.Tables("BoEqtCDSPositionHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtCDSPositionHstDataTable(ds.Tables("BoEqtCDSPositionHst")))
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tablepvaaEqtBonusFreezeUnitTrnView = CType(MyBase.Tables("pvaaEqtBonusFreezeUnitTrnView"),pvaaEqtBonusFreezeUnitTrnViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvaaEqtBonusFreezeUnitTrnView) Is Nothing) Then
                Me.tablepvaaEqtBonusFreezeUnitTrnView.InitVars
            End If
        End If
        Me.tableInvEventLookup = CType(MyBase.Tables("InvEventLookup"),InvEventLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvEventLookup) Is Nothing) Then
                Me.tableInvEventLookup.InitVars
            End If
        End If
        Me.tablepBoEqtEvtDeclareTrnSelectStatus = CType(MyBase.Tables("pBoEqtEvtDeclareTrnSelectStatus"),pBoEqtEvtDeclareTrnSelectStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoEqtEvtDeclareTrnSelectStatus) Is Nothing) Then
                Me.tablepBoEqtEvtDeclareTrnSelectStatus.InitVars
            End If
        End If
        Me.tableBoEqtEvtDeclareTrn = CType(MyBase.Tables("BoEqtEvtDeclareTrn"),BoEqtEvtDeclareTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtEvtDeclareTrn) Is Nothing) Then
                Me.tableBoEqtEvtDeclareTrn.InitVars
            End If
        End If
        Me.tablespGetCorpEvtSplitData = CType(MyBase.Tables("spGetCorpEvtSplitData"),spGetCorpEvtSplitDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetCorpEvtSplitData) Is Nothing) Then
                Me.tablespGetCorpEvtSplitData.InitVars
            End If
        End If
        Me.tableBoEqtEvtDecTmp = CType(MyBase.Tables("BoEqtEvtDecTmp"),BoEqtEvtDecTmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtEvtDecTmp) Is Nothing) Then
                Me.tableBoEqtEvtDecTmp.InitVars
            End If
        End If
        Me.tableBoDORDAVIOInvEventTrn = CType(MyBase.Tables("BoDORDAVIOInvEventTrn"),BoDORDAVIOInvEventTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOInvEventTrn) Is Nothing) Then
                Me.tableBoDORDAVIOInvEventTrn.InitVars
            End If
        End If
        Me.tablepBoEqtEvtDeclareTrnLookUp = CType(MyBase.Tables("pBoEqtEvtDeclareTrnLookUp"),pBoEqtEvtDeclareTrnLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoEqtEvtDeclareTrnLookUp) Is Nothing) Then
                Me.tablepBoEqtEvtDeclareTrnLookUp.InitVars
            End If
        End If
        Me.tableBoEqtEvtDeclareManualTrn = CType(MyBase.Tables("BoEqtEvtDeclareManualTrn"),BoEqtEvtDeclareManualTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtEvtDeclareManualTrn) Is Nothing) Then
                Me.tableBoEqtEvtDeclareManualTrn.InitVars
            End If
        End If
        Me.tableaaEqtBonusFreezeUnitTrn = CType(MyBase.Tables("aaEqtBonusFreezeUnitTrn"),aaEqtBonusFreezeUnitTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaEqtBonusFreezeUnitTrn) Is Nothing) Then
                Me.tableaaEqtBonusFreezeUnitTrn.InitVars
            End If
        End If
        Me.tableBoEqtDivVoucherTrn = CType(MyBase.Tables("BoEqtDivVoucherTrn"),BoEqtDivVoucherTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtDivVoucherTrn) Is Nothing) Then
                Me.tableBoEqtDivVoucherTrn.InitVars
            End If
        End If
        Me.tableBoEqtCDSPositionMst = CType(MyBase.Tables("BoEqtCDSPositionMst"),BoEqtCDSPositionMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtCDSPositionMst) Is Nothing) Then
                Me.tableBoEqtCDSPositionMst.InitVars
            End If
        End If
        Me.tableDBProcess = CType(MyBase.Tables("DBProcess"),DBProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDBProcess) Is Nothing) Then
                Me.tableDBProcess.InitVars
            End If
        End If
        Me.tableBoEqtCDSPositionHst = CType(MyBase.Tables("BoEqtCDSPositionHst"),BoEqtCDSPositionHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtCDSPositionHst) Is Nothing) Then
                Me.tableBoEqtCDSPositionHst.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProEqtBo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProEqtBo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepvaaEqtBonusFreezeUnitTrnView = New pvaaEqtBonusFreezeUnitTrnViewDataTable()
        MyBase.Tables.Add(Me.tablepvaaEqtBonusFreezeUnitTrnView)
        Me.tableInvEventLookup = New InvEventLookupDataTable()
        MyBase.Tables.Add(Me.tableInvEventLookup)
        Me.tablepBoEqtEvtDeclareTrnSelectStatus = New pBoEqtEvtDeclareTrnSelectStatusDataTable()
        MyBase.Tables.Add(Me.tablepBoEqtEvtDeclareTrnSelectStatus)
        Me.tableBoEqtEvtDeclareTrn = New BoEqtEvtDeclareTrnDataTable()
        MyBase.Tables.Add(Me.tableBoEqtEvtDeclareTrn)
        Me.tablespGetCorpEvtSplitData = New spGetCorpEvtSplitDataDataTable()
        MyBase.Tables.Add(Me.tablespGetCorpEvtSplitData)
        Me.tableBoEqtEvtDecTmp = New BoEqtEvtDecTmpDataTable()
        MyBase.Tables.Add(Me.tableBoEqtEvtDecTmp)
        Me.tableBoDORDAVIOInvEventTrn = New BoDORDAVIOInvEventTrnDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOInvEventTrn)
        Me.tablepBoEqtEvtDeclareTrnLookUp = New pBoEqtEvtDeclareTrnLookUpDataTable()
        MyBase.Tables.Add(Me.tablepBoEqtEvtDeclareTrnLookUp)
        Me.tableBoEqtEvtDeclareManualTrn = New BoEqtEvtDeclareManualTrnDataTable()
        MyBase.Tables.Add(Me.tableBoEqtEvtDeclareManualTrn)
        Me.tableaaEqtBonusFreezeUnitTrn = New aaEqtBonusFreezeUnitTrnDataTable()
        MyBase.Tables.Add(Me.tableaaEqtBonusFreezeUnitTrn)
        Me.tableBoEqtDivVoucherTrn = New BoEqtDivVoucherTrnDataTable()
        MyBase.Tables.Add(Me.tableBoEqtDivVoucherTrn)
        Me.tableBoEqtCDSPositionMst = New BoEqtCDSPositionMstDataTable()
        MyBase.Tables.Add(Me.tableBoEqtCDSPositionMst)
        Me.tableDBProcess = New DBProcessDataTable()
        MyBase.Tables.Add(Me.tableDBProcess)
        Me.tableBoEqtCDSPositionHst = New BoEqtCDSPositionHstDataTable()
        MyBase.Tables.Add(Me.tableBoEqtCDSPositionHst)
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
        Dim ds As DsProEqtBo = New DsProEqtBo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                        Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler(ByVal sender As Object, ByVal e As pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent)

    Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable

        Private columnAmortAccreation As Global.System.Data.DataColumn

        Private columnDRGainsStock As Global.System.Data.DataColumn

        Private columnFreezeDate As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnMarketValueDate As Global.System.Data.DataColumn

        Private columnMarketValueFC As Global.System.Data.DataColumn

        Private columnLastMarketValue As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnPurchaseDate As Global.System.Data.DataColumn

        Private columnDiminution As Global.System.Data.DataColumn

        Private columnCRAmortAccre As Global.System.Data.DataColumn

        Private columnPriceCurr As Global.System.Data.DataColumn

        Private columnRefMarketValueFC As Global.System.Data.DataColumn

        Private columnDRAccruedInt As Global.System.Data.DataColumn

        Private columnRatio As Global.System.Data.DataColumn

        Private columnUnitFaceValue As Global.System.Data.DataColumn

        Private columnPurchaseYTM As Global.System.Data.DataColumn

        Private columnExPreAcq As Global.System.Data.DataColumn

        Private columnFreezeUnit As Global.System.Data.DataColumn

        Private columnMarketValueSC As Global.System.Data.DataColumn

        Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn

        Private columnUnrealisedGainsStock As Global.System.Data.DataColumn

        Private columnBookValue1Int As Global.System.Data.DataColumn

        Private columnExPreAcqSC As Global.System.Data.DataColumn

        Private columnCostFC As Global.System.Data.DataColumn

        Private columnExpr5 As Global.System.Data.DataColumn

        Private columnBndCalc_c As Global.System.Data.DataColumn

        Private columnDRAmortAccre As Global.System.Data.DataColumn

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnAccruedInterest As Global.System.Data.DataColumn

        Private columnDRDiminution As Global.System.Data.DataColumn

        Private columnValueYTM As Global.System.Data.DataColumn

        Private columnCRAccruedInt As Global.System.Data.DataColumn

        Private columnStock As Global.System.Data.DataColumn

        Private columnCRGainsExchg As Global.System.Data.DataColumn

        Private columnCRDiminution As Global.System.Data.DataColumn

        Private columnKeyinDate As Global.System.Data.DataColumn

        Private columnCostSC As Global.System.Data.DataColumn

        Private columnExpr4 As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnMsterID As Global.System.Data.DataColumn

        Private columnqMasterID As Global.System.Data.DataColumn

        Private columnDevCostFC As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnTestValue As Global.System.Data.DataColumn

        Private columnPreAcqSC As Global.System.Data.DataColumn

        Private columnNCD As Global.System.Data.DataColumn

        Private columnCloseCycle As Global.System.Data.DataColumn

        Private columnValGains As Global.System.Data.DataColumn

        Private columnExFaceValue As Global.System.Data.DataColumn

        Private columnCRGainsStock As Global.System.Data.DataColumn

        Private columnParcelID As Global.System.Data.DataColumn

        Private columnFund As Global.System.Data.DataColumn

        Private columnLCD As Global.System.Data.DataColumn

        Private columnFreeze As Global.System.Data.DataColumn

        Private columnqBankAccNo As Global.System.Data.DataColumn

        Private columnCheckValReturn As Global.System.Data.DataColumn

        Private columnBookValue As Global.System.Data.DataColumn

        Private columnDRGainsExchg As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvaaEqtBonusFreezeUnitTrnView"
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

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaEqtBonusFreezeUnitTrnViewRowChanging As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaEqtBonusFreezeUnitTrnViewRowChanged As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaEqtBonusFreezeUnitTrnViewRowDeleting As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaEqtBonusFreezeUnitTrnViewRowDeleted As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvaaEqtBonusFreezeUnitTrnViewDataTable = CType(MyBase.Clone,pvaaEqtBonusFreezeUnitTrnViewDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvaaEqtBonusFreezeUnitTrnViewDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
            Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
            Me.columnFreezeDate = MyBase.Columns("FreezeDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnDiminution = MyBase.Columns("Diminution")
            Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
            Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
            Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnExpr5 = MyBase.Columns("Expr5")
            Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
            Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnDRDiminution = MyBase.Columns("DRDiminution")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
            Me.columnStock = MyBase.Columns("Stock")
            Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
            Me.columnCRDiminution = MyBase.Columns("CRDiminution")
            Me.columnKeyinDate = MyBase.Columns("KeyinDate")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnMsterID = MyBase.Columns("MsterID")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnDevCostFC = MyBase.Columns("DevCostFC")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnTestValue = MyBase.Columns("TestValue")
            Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnValGains = MyBase.Columns("ValGains")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
            Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnFund = MyBase.Columns("Fund")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnFreeze = MyBase.Columns("Freeze")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
        End Sub
    End Class

    Partial Public Class pvaaEqtBonusFreezeUnitTrnViewRow
        Inherits Global.System.Data.DataRow

        Private tablepvaaEqtBonusFreezeUnitTrnView As pvaaEqtBonusFreezeUnitTrnViewDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvaaEqtBonusFreezeUnitTrnView = CType(Me.Table,pvaaEqtBonusFreezeUnitTrnViewDataTable)
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pvaaEqtBonusFreezeUnitTrnViewRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As pvaaEqtBonusFreezeUnitTrnViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As pvaaEqtBonusFreezeUnitTrnViewRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub InvEventLookupRowChangeEventHandler(ByVal sender As Object, ByVal e As InvEventLookupRowChangeEvent)

    Partial Public Class InvEventLookupDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvEventLookupDataTable = CType(MyBase.Clone,InvEventLookupDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvEventLookupDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventGroupID = MyBase.Columns("qEventGroupID")
            Me.columnEventGrpName = MyBase.Columns("EventGrpName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventGroupID = New Global.System.Data.DataColumn("qEventGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventGroupID)
            Me.columnEventGrpName = New Global.System.Data.DataColumn("EventGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventGrpName)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvEventLookupRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvEventLookupRow)
        End Function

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
            attribute2.FixedValue = "InvEventLookupDataTable"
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
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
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

    Partial Public Class InvEventLookupRow
        Inherits Global.System.Data.DataRow

        Private tableInvEventLookup As InvEventLookupDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvEventLookup = CType(Me.Table,InvEventLookupDataTable)
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class InvEventLookupRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As InvEventLookupRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As InvEventLookupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As InvEventLookupRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent)

    Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoEqtEvtDeclareTrnSelectStatus"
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
        Public ReadOnly Property TEDivRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEDivRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OthDivFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthDivFeeRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIGHTSCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIGHTSCODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBasis
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExecuteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReinvestmentPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReinvestmentPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExercisePrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RoundDecPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundDecPoint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIGHTSNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIGHTSNAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleCurr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RIGHTSDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIGHTSDESC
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
        Public ReadOnly Property DivRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RoundOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundOption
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
        Public ReadOnly Property DECLAREIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDECLAREID
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanging As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanged As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
    End Class

    Partial Public Class pBoEqtEvtDeclareTrnSelectStatusRow
        Inherits Global.System.Data.DataRow

        Private tablepBoEqtEvtDeclareTrnSelectStatus As pBoEqtEvtDeclareTrnSelectStatusDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoEqtEvtDeclareTrnSelectStatus = CType(Me.Table,pBoEqtEvtDeclareTrnSelectStatusDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DECLAREID() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.DECLAREIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECLAREID' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.DECLAREIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivRate() As Double
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.DivRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivRate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.DivRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExecuteDate() As Date
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ExecuteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteDate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ExecuteDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ExercisePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExercisePrice' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ExercisePriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.MaturityDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthDivFeeRate() As Double
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.OthDivFeeRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthDivFeeRate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.OthDivFeeRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.qTrnCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ratio() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RatioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RatioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReinvestmentPrice() As Double
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ReinvestmentPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReinvestmentPrice' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ReinvestmentPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RemarksColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIGHTSCODE() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RIGHTSCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RIGHTSCODE' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RIGHTSCODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIGHTSDESC() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RIGHTSDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RIGHTSDESC' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RIGHTSDESCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RIGHTSNAME() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RIGHTSNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RIGHTSNAME' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RIGHTSNAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoundDecPoint() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundDecPointColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundDecPoint' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundDecPointColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoundOption() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundOptionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundOption' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundOptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleCurr() As String
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleCurrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleCurr' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleCurrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.TaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.TaxRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TBasis() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.TBasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBasis' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.TBasisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TEDivRate() As Double
            Get
                Try
                    Return CType(Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.TEDivRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEDivRate' in table 'pBoEqtEvtDeclareTrnSelectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.TEDivRateColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pBoEqtEvtDeclareTrnSelectStatusRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As pBoEqtEvtDeclareTrnSelectStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class BoEqtEvtDeclareTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RoundOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundOption
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReinvestmentPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReinvestmentPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DivRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RoundDecPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundDecPoint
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
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OthDivFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthDivFeeRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TEDivRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEDivRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFeeCC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExercisePrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RightsDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightsDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RightsCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightsCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RightsNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightsName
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
        Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBasis
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleCurr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtEvtDeclareTrnRow
            Get
                Return CType(Me.Rows(index),BoEqtEvtDeclareTrnRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoEqtEvtDeclareTrnDataTable = CType(MyBase.Clone,BoEqtEvtDeclareTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoEqtEvtDeclareTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnReinvestmentPrice = MyBase.Columns("ReinvestmentPrice")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnDivRate = MyBase.Columns("DivRate")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnOthDivFeeRate = MyBase.Columns("OthDivFeeRate")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTEDivRate = MyBase.Columns("TEDivRate")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
            Me.columnRightsDesc = MyBase.Columns("RightsDesc")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnRightsCode = MyBase.Columns("RightsCode")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
            Me.columnRightsName = MyBase.Columns("RightsName")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnTBasis = MyBase.Columns("TBasis")
            Me.columnSettleCurr = MyBase.Columns("SettleCurr")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnDeclareDate = MyBase.Columns("DeclareDate")
            Me.columnRatioType = MyBase.Columns("RatioType")
            Me.columnOldUnit1 = MyBase.Columns("OldUnit1")
            Me.columnOldUnit2 = MyBase.Columns("OldUnit2")
            Me.columnNewBonusUnit = MyBase.Columns("NewBonusUnit")
            Me.columnNewTotalUnit = MyBase.Columns("NewTotalUnit")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnReinvestmentPrice = New Global.System.Data.DataColumn("ReinvestmentPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestmentPrice)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnDivRate = New Global.System.Data.DataColumn("DivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivRate)
            Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnOthDivFeeRate = New Global.System.Data.DataColumn("OthDivFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDivFeeRate)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTEDivRate = New Global.System.Data.DataColumn("TEDivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEDivRate)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnCustodianFeeCC = New Global.System.Data.DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeCC)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnRightsDesc = New Global.System.Data.DataColumn("RightsDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightsDesc)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnRightsCode = New Global.System.Data.DataColumn("RightsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightsCode)
            Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnExecuteDate = New Global.System.Data.DataColumn("ExecuteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDate)
            Me.columnRightsName = New Global.System.Data.DataColumn("RightsName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightsName)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnTBasis = New Global.System.Data.DataColumn("TBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBasis)
            Me.columnSettleCurr = New Global.System.Data.DataColumn("SettleCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurr)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnRatioType = New Global.System.Data.DataColumn("RatioType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatioType)
            Me.columnOldUnit1 = New Global.System.Data.DataColumn("OldUnit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldUnit1)
            Me.columnOldUnit2 = New Global.System.Data.DataColumn("OldUnit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldUnit2)
            Me.columnNewBonusUnit = New Global.System.Data.DataColumn("NewBonusUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewBonusUnit)
            Me.columnNewTotalUnit = New Global.System.Data.DataColumn("NewTotalUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewTotalUnit)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoEqtEvtDeclareTrnRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoEqtEvtDeclareTrnRow)
        End Function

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
            attribute2.FixedValue = "BoEqtEvtDeclareTrnDataTable"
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
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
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

    Partial Public Class BoEqtEvtDeclareTrnRow
        Inherits Global.System.Data.DataRow

        Private tableBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtEvtDeclareTrn = CType(Me.Table,BoEqtEvtDeclareTrnDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CloseCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CloseCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CustodianCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianCode' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CustodianCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CustodianFeeCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeCC' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CustodianFeeCCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivRate() As Double
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.DivRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivRate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.DivRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ErrDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrDesc' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ErrDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExecuteDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ExecuteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteDate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ExecuteDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ExercisePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExercisePrice' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ExercisePriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.MaturityDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthDivFeeRate() As Double
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OthDivFeeRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthDivFeeRate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OthDivFeeRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qEvtDeclareIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEvtDeclareID' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qEvtDeclareIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qProductTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qTranMethodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTranMethod' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qTranMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qTrnCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RatioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReinvestmentPrice() As Double
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ReinvestmentPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReinvestmentPrice' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ReinvestmentPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RemarksColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RightsCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightsCode' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RightsDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightsDesc' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RightsName() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightsName' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoundDecPoint() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RoundDecPointColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundDecPoint' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RoundDecPointColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoundOption() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RoundOptionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundOption' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RoundOptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleCurr() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.SettleCurrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleCurr' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.SettleCurrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.SettleDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TaxRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TBasis() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TBasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBasis' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TBasisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TEDivRate() As Double
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TEDivRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEDivRate' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TEDivRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareTrn.UploadedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'BoEqtEvtDeclareTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.UploadedColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub spGetCorpEvtSplitDataRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetCorpEvtSplitDataRowChangeEvent)

    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetCorpEvtSplitDataDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetCorpEvtSplitData"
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

    Partial Public Class spGetCorpEvtSplitDataRow
        Inherits Global.System.Data.DataRow

        Private tablespGetCorpEvtSplitData As spGetCorpEvtSplitDataDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetCorpEvtSplitData = CType(Me.Table,spGetCorpEvtSplitDataDataTable)
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class spGetCorpEvtSplitDataRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As spGetCorpEvtSplitDataRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As spGetCorpEvtSplitDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As spGetCorpEvtSplitDataRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class BoEqtEvtDecTmpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoEqtEvtDecTmpDataTable = CType(MyBase.Clone,BoEqtEvtDecTmpDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoEqtEvtDecTmpDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDeclareDate = MyBase.Columns("DeclareDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnqEvtID = MyBase.Columns("qEvtID")
            Me.columnFileDate = MyBase.Columns("FileDate")
            Me.columnExDate = MyBase.Columns("ExDate")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqEvtID = New Global.System.Data.DataColumn("qEvtID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtID)
            Me.columnFileDate = New Global.System.Data.DataColumn("FileDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileDate)
            Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDate)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoEqtEvtDecTmpRow() As BoEqtEvtDecTmpRow
            Return CType(Me.NewRow,BoEqtEvtDecTmpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoEqtEvtDecTmpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoEqtEvtDecTmpRow)
        End Function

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
            attribute2.FixedValue = "BoEqtEvtDecTmpDataTable"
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
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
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

    Partial Public Class BoEqtEvtDecTmpRow
        Inherits Global.System.Data.DataRow

        Private tableBoEqtEvtDecTmp As BoEqtEvtDecTmpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtEvtDecTmp = CType(Me.Table,BoEqtEvtDecTmpDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeclareDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.DeclareDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclareDate' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.DeclareDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.ExDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExDate' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.ExDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FileDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.FileDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileDate' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.FileDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEvtID() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.qEvtIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEvtID' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.qEvtIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.qStockCodeColumn) = value
            End Set
        End Property
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoDORDAVIOInvEventTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOInvEventTrnRow)

        Private columnDateEx As Global.System.Data.DataColumn

        Private columnqEventMainID As Global.System.Data.DataColumn

        Private columnExchange As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnCPTel As Global.System.Data.DataColumn

        Private columnqEventGroupID As Global.System.Data.DataColumn

        Private columnEventName As Global.System.Data.DataColumn

        Private columnExpiryDate As Global.System.Data.DataColumn

        Private columnqActionCode As Global.System.Data.DataColumn

        Private columnEventGrpName As Global.System.Data.DataColumn

        Private columnCPContactPerson As Global.System.Data.DataColumn

        Private columnqEventType As Global.System.Data.DataColumn

        Private columnCPEmail As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOInvEventTrn"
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
        Public ReadOnly Property DateExColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEx
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventMainIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventMainID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CPTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qActionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqActionCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EventGrpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventGrpName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CPContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPContactPerson
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CPEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIOInvEventTrnRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIOInvEventTrnRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOInvEventTrnDataTable = CType(MyBase.Clone,BoDORDAVIOInvEventTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOInvEventTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDateEx = MyBase.Columns("DateEx")
            Me.columnqEventMainID = MyBase.Columns("qEventMainID")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnCPTel = MyBase.Columns("CPTel")
            Me.columnqEventGroupID = MyBase.Columns("qEventGroupID")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnqActionCode = MyBase.Columns("qActionCode")
            Me.columnEventGrpName = MyBase.Columns("EventGrpName")
            Me.columnCPContactPerson = MyBase.Columns("CPContactPerson")
            Me.columnqEventType = MyBase.Columns("qEventType")
            Me.columnCPEmail = MyBase.Columns("CPEmail")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDateEx = New Global.System.Data.DataColumn("DateEx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEx)
            Me.columnqEventMainID = New Global.System.Data.DataColumn("qEventMainID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventMainID)
            Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchange)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnCPTel = New Global.System.Data.DataColumn("CPTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTel)
            Me.columnqEventGroupID = New Global.System.Data.DataColumn("qEventGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventGroupID)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnqActionCode = New Global.System.Data.DataColumn("qActionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqActionCode)
            Me.columnEventGrpName = New Global.System.Data.DataColumn("EventGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventGrpName)
            Me.columnCPContactPerson = New Global.System.Data.DataColumn("CPContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPContactPerson)
            Me.columnqEventType = New Global.System.Data.DataColumn("qEventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventType)
            Me.columnCPEmail = New Global.System.Data.DataColumn("CPEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPEmail)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOInvEventTrnRow() As BoDORDAVIOInvEventTrnRow
            Return CType(Me.NewRow,BoDORDAVIOInvEventTrnRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOInvEventTrnRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOInvEventTrnRow)
        End Function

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
            attribute2.FixedValue = "BoDORDAVIOInvEventTrnDataTable"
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

    Partial Public Class BoDORDAVIOInvEventTrnRow
        Inherits Global.System.Data.DataRow

        Private tableBoDORDAVIOInvEventTrn As BoDORDAVIOInvEventTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOInvEventTrn = CType(Me.Table,BoDORDAVIOInvEventTrnDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CPContactPerson() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.CPContactPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPContactPerson' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.CPContactPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CPEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.CPEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPEmail' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.CPEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CPTel() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.CPTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPTel' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.CPTelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateEx() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.DateExColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEx' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.DateExColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EventGrpName() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.EventGrpNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventGrpName' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.EventGrpNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EventName() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.EventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventName' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.EventNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Exchange() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.ExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exchange' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.ExchangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.ExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryDate' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.ExpiryDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qActionCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.qActionCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qActionCode' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.qActionCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEventGroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.qEventGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventGroupID' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.qEventGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEventMainID() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.qEventMainIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventMainID' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.qEventMainIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEventType() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.qEventTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventType' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.qEventTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.qProductTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoDORDAVIOInvEventTrn.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BoDORDAVIOInvEventTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoDORDAVIOInvEventTrn.qStockCodeColumn) = value
            End Set
        End Property
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoEqtEvtDeclareTrnLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoEqtEvtDeclareTrnLookUpRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoEqtEvtDeclareTrnLookUp"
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoEqtEvtDeclareTrnLookUpDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnLookUpDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoEqtEvtDeclareTrnLookUpDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoEqtEvtDeclareTrnLookUpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoEqtEvtDeclareTrnLookUpRow)
        End Function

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
            attribute2.FixedValue = "pBoEqtEvtDeclareTrnLookUpDataTable"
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

    Partial Public Class pBoEqtEvtDeclareTrnLookUpRow
        Inherits Global.System.Data.DataRow

        Private tablepBoEqtEvtDeclareTrnLookUp As pBoEqtEvtDeclareTrnLookUpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoEqtEvtDeclareTrnLookUp = CType(Me.Table,pBoEqtEvtDeclareTrnLookUpDataTable)
        End Sub
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoEqtEvtDeclareManualTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDeclareManualTrnRow)

        Private columnPayDate As Global.System.Data.DataColumn

        Private columnManualFlag As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnExDate As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnqEvtID As Global.System.Data.DataColumn

        Private columnUploadDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtEvtDeclareManualTrn"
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
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ManualFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualFlag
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
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEvtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEvtID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UploadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoEqtEvtDeclareManualTrnDataTable = CType(MyBase.Clone,BoEqtEvtDeclareManualTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoEqtEvtDeclareManualTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnManualFlag = MyBase.Columns("ManualFlag")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnExDate = MyBase.Columns("ExDate")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnqEvtID = MyBase.Columns("qEvtID")
            Me.columnUploadDate = MyBase.Columns("UploadDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnManualFlag = New Global.System.Data.DataColumn("ManualFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualFlag)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDate)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqEvtID = New Global.System.Data.DataColumn("qEvtID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtID)
            Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoEqtEvtDeclareManualTrnRow() As BoEqtEvtDeclareManualTrnRow
            Return CType(Me.NewRow,BoEqtEvtDeclareManualTrnRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoEqtEvtDeclareManualTrnRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoEqtEvtDeclareManualTrnRow)
        End Function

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
            attribute2.FixedValue = "BoEqtEvtDeclareManualTrnDataTable"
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

    Partial Public Class BoEqtEvtDeclareManualTrnRow
        Inherits Global.System.Data.DataRow

        Private tableBoEqtEvtDeclareManualTrn As BoEqtEvtDeclareManualTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtEvtDeclareManualTrn = CType(Me.Table,BoEqtEvtDeclareManualTrnDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.ExDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExDate' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.ExDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ManualFlag() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.ManualFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualFlag' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.ManualFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.PayDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEvtID() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.qEvtIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEvtID' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.qEvtIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UploadDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.UploadDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadDate' in table 'BoEqtEvtDeclareManualTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareManualTrn.UploadDateColumn) = value
            End Set
        End Property
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaEqtBonusFreezeUnitTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaEqtBonusFreezeUnitTrnRow)

        Private columnFreezeUnit As Global.System.Data.DataColumn

        Private columnqFreezeID As Global.System.Data.DataColumn

        Private columnqMasterID As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnFreezeDate As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnKeyinDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaEqtBonusFreezeUnitTrn"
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
        Public ReadOnly Property FreezeUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreezeUnit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtBonusFreezeUnitTrnRow
            Get
                Return CType(Me.Rows(index),aaEqtBonusFreezeUnitTrnRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaEqtBonusFreezeUnitTrnDataTable = CType(MyBase.Clone,aaEqtBonusFreezeUnitTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaEqtBonusFreezeUnitTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
            Me.columnqFreezeID = MyBase.Columns("qFreezeID")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnFreezeDate = MyBase.Columns("FreezeDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnKeyinDate = MyBase.Columns("KeyinDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreezeUnit)
            Me.columnqFreezeID = New Global.System.Data.DataColumn("qFreezeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFreezeID)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnFreezeDate = New Global.System.Data.DataColumn("FreezeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreezeDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnKeyinDate = New Global.System.Data.DataColumn("KeyinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyinDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaEqtBonusFreezeUnitTrnRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaEqtBonusFreezeUnitTrnRow)
        End Function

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
            attribute2.FixedValue = "aaEqtBonusFreezeUnitTrnDataTable"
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

    Partial Public Class aaEqtBonusFreezeUnitTrnRow
        Inherits Global.System.Data.DataRow

        Private tableaaEqtBonusFreezeUnitTrn As aaEqtBonusFreezeUnitTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaEqtBonusFreezeUnitTrn = CType(Me.Table,aaEqtBonusFreezeUnitTrnDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FreezeUnit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableaaEqtBonusFreezeUnitTrn.FreezeUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeUnit' in table 'aaEqtBonusFreezeUnitTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaEqtBonusFreezeUnitTrn.FreezeUnitColumn) = value
            End Set
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class BoEqtDivVoucherTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtDivVoucherTrnRow)

        Private columnqVoucherID As Global.System.Data.DataColumn

        Private columnqEvtDeclareID As Global.System.Data.DataColumn

        Private columnDividendNo As Global.System.Data.DataColumn

        Private columnWarrantNo As Global.System.Data.DataColumn

        Private columnTypeOfDiv As Global.System.Data.DataColumn

        Private columnForYearEnded As Global.System.Data.DataColumn

        Private columnPaymentDate As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtDivVoucherTrn"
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoEqtDivVoucherTrnDataTable = CType(MyBase.Clone,BoEqtDivVoucherTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoEqtDivVoucherTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqVoucherID = MyBase.Columns("qVoucherID")
            Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
            Me.columnDividendNo = MyBase.Columns("DividendNo")
            Me.columnWarrantNo = MyBase.Columns("WarrantNo")
            Me.columnTypeOfDiv = MyBase.Columns("TypeOfDiv")
            Me.columnForYearEnded = MyBase.Columns("ForYearEnded")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVoucherID)
            Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            Me.columnDividendNo = New Global.System.Data.DataColumn("DividendNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividendNo)
            Me.columnWarrantNo = New Global.System.Data.DataColumn("WarrantNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantNo)
            Me.columnTypeOfDiv = New Global.System.Data.DataColumn("TypeOfDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfDiv)
            Me.columnForYearEnded = New Global.System.Data.DataColumn("ForYearEnded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForYearEnded)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoEqtDivVoucherTrnRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoEqtDivVoucherTrnRow)
        End Function
    End Class

    Partial Public Class BoEqtDivVoucherTrnRow
        Inherits Global.System.Data.DataRow

        Private tableBoEqtDivVoucherTrn As BoEqtDivVoucherTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtDivVoucherTrn = CType(Me.Table,BoEqtDivVoucherTrnDataTable)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class BoEqtCDSPositionMstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtCDSPositionMstRow)

        Private columnqCDSAcc As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnCummUnits As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtCDSPositionMst"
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoEqtCDSPositionMstDataTable = CType(MyBase.Clone,BoEqtCDSPositionMstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoEqtCDSPositionMstDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnCummUnits = MyBase.Columns("CummUnits")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnCummUnits = New Global.System.Data.DataColumn("CummUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummUnits)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoEqtCDSPositionMstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoEqtCDSPositionMstRow)
        End Function
    End Class

    Partial Public Class BoEqtCDSPositionMstRow
        Inherits Global.System.Data.DataRow

        Private tableBoEqtCDSPositionMst As BoEqtCDSPositionMstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtCDSPositionMst = CType(Me.Table,BoEqtCDSPositionMstDataTable)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class DBProcessDataTable
        Inherits Global.System.Data.TypedTableBase(Of DBProcessRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DBProcess"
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DBProcessDataTable = CType(MyBase.Clone,DBProcessDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DBProcessDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DBProcessRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DBProcessRow)
        End Function
    End Class

    Partial Public Class DBProcessRow
        Inherits Global.System.Data.DataRow

        Private tableDBProcess As DBProcessDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDBProcess = CType(Me.Table,DBProcessDataTable)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class BoEqtCDSPositionHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtCDSPositionHstRow)

        Private columnHistoryDate As Global.System.Data.DataColumn

        Private columnqCDSAcc As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnCummUnits As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtCDSPositionHst"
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoEqtCDSPositionHstDataTable = CType(MyBase.Clone,BoEqtCDSPositionHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoEqtCDSPositionHstDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnCummUnits = MyBase.Columns("CummUnits")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnCummUnits = New Global.System.Data.DataColumn("CummUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummUnits)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoEqtCDSPositionHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoEqtCDSPositionHstRow)
        End Function
    End Class

    Partial Public Class BoEqtCDSPositionHstRow
        Inherits Global.System.Data.DataRow

        Private tableBoEqtCDSPositionHst As BoEqtCDSPositionHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtCDSPositionHst = CType(Me.Table,BoEqtCDSPositionHstDataTable)
        End Sub
    End Class

End Class

End Namespace
